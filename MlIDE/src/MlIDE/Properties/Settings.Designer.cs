#pragma warning disable 1591

namespace MlIDE.Properties {
    
    
    [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0")]
    internal sealed partial class Settings : global::System.Configuration.ApplicationSettingsBase {
        
        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));
        
        public static Settings Default {
            get {
                return defaultInstance;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Blue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color BracketCOLOR {
            get {
                return ((global::System.Drawing.Color)(this["BracketCOLOR"]));
            }
            set {
                this["BracketCOLOR"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Brown")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color HTMLTAGCOLOR {
            get {
                return ((global::System.Drawing.Color)(this["HTMLTAGCOLOR"]));
            }
            set {
                this["HTMLTAGCOLOR"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Red")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color HTMLPROPCOLOR {
            get {
                return ((global::System.Drawing.Color)(this["HTMLPROPCOLOR"]));
            }
            set {
                this["HTMLPROPCOLOR"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Blue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color HTMLSTRINGCOLOR {
            get {
                return ((global::System.Drawing.Color)(this["HTMLSTRINGCOLOR"]));
            }
            set {
                this["HTMLSTRINGCOLOR"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("ＭＳ ゴシック, 11.25pt")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Font EditorFont {
            get {
                return ((global::System.Drawing.Font)(this["EditorFont"]));
            }
            set {
                this["EditorFont"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Black")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorText {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorText"]));
            }
            set {
                this["EditorColorText"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("White")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorBackground {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorBackground"]));
            }
            set {
                this["EditorColorBackground"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Transparent")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorCrLf {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorCrLf"]));
            }
            set {
                this["EditorColorCrLf"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Transparent")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorHarfSpace {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorHarfSpace"]));
            }
            set {
                this["EditorColorHarfSpace"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Transparent")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorNomalSpace {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorNomalSpace"]));
            }
            set {
                this["EditorColorNomalSpace"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Transparent")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorTab {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorTab"]));
            }
            set {
                this["EditorColorTab"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Aquamarine")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorEOF {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorEOF"]));
            }
            set {
                this["EditorColorEOF"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Firebrick")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorCLineUnder {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorCLineUnder"]));
            }
            set {
                this["EditorColorCLineUnder"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("LightSeaGreen")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorLINENUMBORDER {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorLINENUMBORDER"]));
            }
            set {
                this["EditorColorLINENUMBORDER"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("LightSeaGreen")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorLINENUMTEXT {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorLINENUMTEXT"]));
            }
            set {
                this["EditorColorLINENUMTEXT"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("LightBlue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorCARETLINE {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorCARETLINE"]));
            }
            set {
                this["EditorColorCARETLINE"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Control")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorRULERBACKGROUND {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorRULERBACKGROUND"]));
            }
            set {
                this["EditorColorRULERBACKGROUND"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Black")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorRULERTEXT {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorRULERTEXT"]));
            }
            set {
                this["EditorColorRULERTEXT"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Black")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorRULERLINE {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorRULERLINE"]));
            }
            set {
                this["EditorColorRULERLINE"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("MediumAquamarine")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorCARETPOS {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorCARETPOS"]));
            }
            set {
                this["EditorColorCARETPOS"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Blue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorURLTEXT {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorURLTEXT"]));
            }
            set {
                this["EditorColorURLTEXT"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Blue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorURLUNDERLINE {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorURLUNDERLINE"]));
            }
            set {
                this["EditorColorURLUNDERLINE"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("SteelBlue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorMAILTEXT {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorMAILTEXT"]));
            }
            set {
                this["EditorColorMAILTEXT"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("SteelBlue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorMAILUNDERLINE {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorMAILUNDERLINE"]));
            }
            set {
                this["EditorColorMAILUNDERLINE"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("OrangeRed")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color HTMLCommentOutColor {
            get {
                return ((global::System.Drawing.Color)(this["HTMLCommentOutColor"]));
            }
            set {
                this["HTMLCommentOutColor"] = value;
            }
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("LightBlue")]
        [global::System.Configuration.UserScopedSettingAttribute()]
        public global::System.Drawing.Color EditorColorRULERHighlight {
            get {
                return ((global::System.Drawing.Color)(this["EditorColorRULERHighlight"]));
            }
            set {
                this["EditorColorRULERHighlight"] = value;
            }
        }
        
        private void SettingChangingEventHandler(object sender, global::System.Configuration.SettingChangingEventArgs e) {
        }
        
        private void SettingsSavingEventHandler(object sender, global::System.ComponentModel.CancelEventArgs e) {
        }
    }
}

#pragma warning restore 1591
