using System.Text;
using System.IO;

public class File
{
    private System.Text.Encoding Encoding;

    /// <summary>
    /// Reads the whole file, then guesses its encoding. Text with no guessed encoding, such as plain
    /// ASCII, is read as Shift_JIS, the encoding that SaveText writes.
    /// </summary>
    public string LoadText(string FilePath)
    {
        FileStream fs=new FileStream(FilePath,FileMode.Open,FileAccess.Read);
         Encoding enc;
        byte[] b=new byte[fs.Length];
        fs.Read(b, 0, b.Length);
        fs.Close();
        enc = CharFunc.GetCode(b);
        if (enc != null)
            return enc.GetString(b);
        else
            return Encoding.GetEncoding("shift_jis").GetString(b);

    }

    /// <summary>
    /// Always writes Shift_JIS and overwrites any existing file. Returns true or throws.
    /// </summary>
    public bool SaveText(string FilePath,string Contents)
    {
	   StreamWriter oWriter;
	   oWriter = null;
	try
	{
		//Shift_JISで出力
		oWriter = new StreamWriter(FilePath ,false , Encoding.GetEncoding("shift_jis"));
		oWriter.Write(Contents);

	}
	finally
	{
		// oWriter stays null if the constructor throws, so there is nothing to close.
		if (oWriter != null)
			{
				oWriter.Close();
			}
	}

	return true;
    }
    
}
