/*
 * Reads details of the running assembly: the product name from its product attribute and the
 * product version from its file version info. Each method writes to the console, the name or the
 * whole version info, before returning its value.
 */
using System;
using System.Reflection;
using System.Diagnostics;

namespace MlIDE
{
    public class statics
    {
	    public static string GetPrductName()
	    {
		    AssemblyProductAttribute productAttr;
		    productAttr = (AssemblyProductAttribute)
			 Attribute.GetCustomAttribute(
			 Assembly.GetExecutingAssembly() ,typeof(AssemblyProductAttribute));
            Console.WriteLine(productAttr.Product);
		    return productAttr.Product;
	    }
	    public static string GetVersion()
	    {
		    FileVersionInfo ver;
            ver = FileVersionInfo.GetVersionInfo(
			    System.Reflection.Assembly.GetExecutingAssembly().Location);
            Console.WriteLine(ver);
		    return ver.ProductVersion;
	    }

    }
}
