/*
 * Wraps a Footy2Control with file handling, edit commands, search and HTML colouring. When the
 * UserControl loads, footy2Control1_Load applies the editor colours from Settings, then
 * SetHTMLColor builds the emphasis rules from the Resources.HTML and Resources.Props word lists.
 * Open, Save and SaveName share the Editfile field. Open and a successful SaveName set it, and
 * Save writes there while that file exists, otherwise handing over to SaveName(null) and its
 * dialog. The context menu calls the edit wrappers, and the control's MoveCaret is relayed as
 * EditCurChanged. SetFont writes the font back into Settings.Default, which SaveSettings persists.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using ManagedFooty2;
using MlIDE.Properties;

namespace MlIDE
{
    /// <summary>
    /// Code editor built on Footy2Control. Files are read and written as Shift JIS, and saves use
    /// CRLF line endings. FileIn and FileOut are raised after a load or save, and caret moves are
    /// forwarded as EditCurChanged.
    /// </summary>
    public class EditorFooty : UserControl
    {
        public delegate void EventHandlerEdit(object sender, EventArgsEditState e);

        public delegate void EventHandlerEx(object sender, EventArgsEx e);

        public EditorFooty()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Reads the control's own edited flag. This class has no setter, so the flag changes only
        /// through the control's load, edit and save calls.
        /// </summary>
        public bool Modified
        {
            get { return footy2Control1.IsEdited; }
        }

        /// <summary>
        /// Path of the current file, null until Open or a successful SaveName. New leaves it as it
        /// is, so Save after New writes to the previously opened or saved file if that file still
        /// exists.
        /// </summary>
        public string Editfile;

        /// <summary>
        /// Raised by Open with the path just read in Message.
        /// </summary>
        public event EventHandlerEx FileIn;

        /// <summary>
        /// With no subscribers the event is null and nothing is raised.
        /// </summary>
        protected virtual void FileInputed(EventArgsEx e)
        {
            if (FileIn != null)
            {
                FileIn(this, e);
            }
        }

        /// <summary>
        /// Raised by Save and SaveName with the path just written in Message.
        /// </summary>
        public event EventHandlerEx FileOut;

        protected virtual void FileOutputed(EventArgsEx e)
        {
            if (FileOut != null)
            {
                FileOut(this, e);
            }
        }

        /// <summary>
        /// Raised on each caret move the control reports, carrying that move's line and column.
        /// </summary>
        public event EventHandlerEdit EditCurChanged;

        /// <summary>
        /// Uses the same null-checked raise as FileInputed and is called from
        /// footy2Control1_MoveCaret.
        /// </summary>
        protected virtual void CursolChanged(EventArgsEditState e)
        {
            if (EditCurChanged != null)
            {
                EditCurChanged(this, e);
            }
        }

        /// <summary>
        /// Editfile and the FileIn event are updated only after ReadFile returns, so if the read
        /// throws, both stay unchanged.
        /// </summary>
        public bool Open(string Path)
        {
            footy2Control1.ReadFile(Path, Footy2Control.CharSetMode.ShiftJis);
            Editfile = Path;
            var earg = new EventArgsEx();
            earg.Message = Path;
            FileInputed(earg);
            // The result is always true; a failed read surfaces as the exception from ReadFile,
            // not as false.
            return (true);
        }

        /// <summary>
        /// Returns true after writing in place, or whatever SaveName returns, so false means only
        /// that the save dialog was cancelled.
        /// </summary>
        public bool Save()
        {
            // A null Editfile also takes this branch, and SaveName(null) then goes straight to the
            // dialog.
            if (!System.IO.File.Exists(Editfile))
            {
                return (SaveName(null));
            }
            else
            {
                footy2Control1.SaveFile(Editfile, Footy2Control.CharSetMode.ShiftJis, Footy2Control.LineMode.CrLf);
                var earg = new EventArgsEx();
                earg.Message = Editfile;
                FileOutputed(earg);
                return (true);
            }
        }

        /// <summary>
        /// Each successful branch sets Editfile to the written path, so later Save calls write
        /// there.
        /// </summary>
        public bool SaveName(String Path)
        {
            // An existing path is overwritten without a prompt. A new or null path opens the save
            // dialog. Cancelling returns false and keeps Editfile as it was.
            if (System.IO.File.Exists(Path))
            {
                footy2Control1.SaveFile(Path, Footy2Control.CharSetMode.ShiftJis, Footy2Control.LineMode.CrLf);
                Editfile = Path;
                var earg = new EventArgsEx();
                earg.Message = Path;
                FileOutputed(earg);
                return (true);
            }
            else if (sFD1.ShowDialog() == DialogResult.OK)
            {
                footy2Control1.SaveFile(sFD1.FileName, Footy2Control.CharSetMode.ShiftJis, Footy2Control.LineMode.CrLf);
                Editfile = sFD1.FileName;
                var earg = new EventArgsEx();
                earg.Message = sFD1.FileName;
                FileOutputed(earg);
                return (true);
            }
            else
            {
                return (false);
            }
        }

        /// <summary>
        /// Writes to the given path without changing Editfile or raising FileOut.
        /// </summary>
        public bool sSave(String path)
        {
            // Always returns true; a failed write surfaces as an exception.
            footy2Control1.SaveFile(path, Footy2Control.CharSetMode.ShiftJis, Footy2Control.LineMode.CrLf);
            return (true);
        }

        /// <summary>
        /// Calls CreateNew on the control only; Editfile is not reset and no event is raised.
        /// </summary>
        public void New()
        {
            footy2Control1.CreateNew();
        }

        public void Cut()
        {
            // These edit wrappers ignore every exception, so the call has no visible effect when
            // the control rejects it.
            try
            {
                footy2Control1.Cut();
            }
            catch
            {
            }
        }

        public void Copy()
        {
            try
            {
                footy2Control1.Copy();
            }
            catch
            {
            }
        }

        public void Paste()
        {
            try
            {
                footy2Control1.Paste();
            }
            catch
            {
            }
        }

        public void Undo()
        {
            try
            {
                footy2Control1.Undo();
            }
            catch
            {
            }
        }

        public void Redo()
        {
            try
            {
                footy2Control1.Redo();
            }
            catch
            {
            }
        }

        public void SelectAll()
        {
            try
            {
                footy2Control1.SelectAll();
            }
            catch
            {
            }
        }

        /// <summary>
        /// BackSW true searches without the Backward flag, that is forward, and false adds
        /// Backward; both keep UsePermissions. A match moves the caret, which the tests observe
        /// through EditCurChanged.
        /// </summary>
        public void SerchText(String Text, bool BackSW)
        {
            if (!BackSW)
            {
                footy2Control1.SearchText(Text, Footy2Control.SearchFlags.UsePermissions | Footy2Control.SearchFlags.Backward);
            }
            else
            {
                footy2Control1.SearchText(Text, Footy2Control.SearchFlags.UsePermissions);
            }
        }

        public void ReplaceText(String ReplaceText)
        {
            // Overwrites whatever is currently selected in the control.
            footy2Control1.SelectedText = ReplaceText;
        }

        public void PreView()
        {
        }

        /// <summary>
        /// Select moves keyboard focus to the inner control rather than to this UserControl.
        /// </summary>
        public void SetFocus()
        {
            footy2Control1.Select();
        }

        /// <summary>
        /// Existing rules are cleared first so repeated calls do not stack duplicates.
        /// FlushEmphasis at the end applies the rebuilt set.
        /// </summary>
        private void SetHTMLColor()
        {
            // One PermitLevel with everything allowed is shared by every rule added below.
            var Permit = new PermitLevel();
            footy2Control1.ClearEmphasis();
            // Rebuilding the rules also reapplies the stored font.
            SetFont(Settings.Default.EditorFont);
            Permit.AllowAll();
            footy2Control1.AddEmphasis("\"", "\"", Footy2Control.EmpMode.StringWithQuote_AllowInline, Footy2Control.EmpType.CaseAndMbsDependent,
                                       2, Permit, Footy2Control.IndependentFlags.Default,
                                       Settings.Default.HTMLSTRINGCOLOR);
            Color BRACKETCOLOR = Settings.Default.BracketCOLOR;
            // "<", "</" and ">" share the colour from the BracketCOLOR setting.
            footy2Control1.AddEmphasis("<", null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseAndMbsDependent, 3, Permit,
                                       Footy2Control.IndependentFlags.Default, BRACKETCOLOR);
            footy2Control1.AddEmphasis("</", null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseAndMbsDependent, 3, Permit,
                                       Footy2Control.IndependentFlags.Default, BRACKETCOLOR);
            footy2Control1.AddEmphasis(">", null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseAndMbsDependent, 3, Permit,
                                       Footy2Control.IndependentFlags.Default, BRACKETCOLOR);
            // Comment colouring runs from "<!--" to "-->".
            footy2Control1.AddEmphasis("<!--", "-->", Footy2Control.EmpMode.PreferableEnd_LineOut, Footy2Control.EmpType.CaseAndMbsDependent,
                                       5, Permit, Footy2Control.IndependentFlags.Default,
                                       Settings.Default.HTMLCommentOutColor);
            Color TAGCOLOR = Settings.Default.HTMLTAGCOLOR;
            // Resources.HTML holds one tag name per line. Each name gets an opening rule and a
            // "/"-prefixed closing rule, both case-insensitive, so "div" also adds "/div".
            string tag;
            var Reader = new System.IO.StringReader(Resources.HTML);
            // Peek returns -1 once the string is used up, which ends the loop.
            while (Reader.Peek() > -1)
            {
                // Each line read, a blank one included, is passed on as a word, and the same tag
                // colour serves both the opening and the closing form.
                tag = Reader.ReadLine();
                footy2Control1.AddEmphasis(tag, null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseInDependent,
                                           4, Permit,
                                           Footy2Control.IndependentFlags.MbsDependent_3_MbsNumAlphaBlank_0, TAGCOLOR);
                footy2Control1.AddEmphasis(("/" + tag), null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseInDependent,
                                           4, Permit,
                                           Footy2Control.IndependentFlags.MbsDependent_3_MbsNumAlphaBlank_0, TAGCOLOR);
            }
            Reader.Close();
            Color HTMLPROPTAGCOLOR = Settings.Default.HTMLPROPCOLOR;
            // Resources.Props holds one attribute name per line. These rules also set
            // ForceKeyWordCaps.
            Reader = new System.IO.StringReader(Resources.Props);
            while (Reader.Peek() > -1)
            {
                tag = Reader.ReadLine();
                // Each attribute name is also written to standard output as it is added.
                Console.WriteLine(tag);
                footy2Control1.AddEmphasis(tag, null, Footy2Control.EmpMode.DelimitedWord, Footy2Control.EmpType.CaseInDependent, 4, Permit,
                                           Footy2Control.IndependentFlags.MbsDependent_3_MbsNumAlphaBlank_0 |
                                           Footy2Control.IndependentFlags.ForceKeyWordCaps, HTMLPROPTAGCOLOR);
            }
            Reader.Close();
            footy2Control1.FlushEmphasis();
        }

        /// <summary>
        /// Base colours are applied before SetHTMLColor adds the emphasis rules, and SetHTMLColor
        /// sets the font again.
        /// </summary>
        private void footy2Control1_Load(object sender, EventArgs e)
        {
            // The int result of SetFont is ignored here, so a font the control rejects fails
            // without notice.
            SetFont(Settings.Default.EditorFont);
            // Colours are read from Settings at this point, when the control loads.
            footy2Control1.SetColor(Footy2Control.ColorPos.Text, Settings.Default.EditorColorText);
            footy2Control1.SetColor(Footy2Control.ColorPos.Background, Settings.Default.EditorColorBackground);
            footy2Control1.SetColor(Footy2Control.ColorPos.CrLF, Settings.Default.EditorColorCrLf);
            footy2Control1.SetColor(Footy2Control.ColorPos.HalfSpace, Settings.Default.EditorColorHarfSpace);
            footy2Control1.SetColor(Footy2Control.ColorPos.NormalSpace, Settings.Default.EditorColorNomalSpace);
            footy2Control1.SetColor(Footy2Control.ColorPos.TAB, Settings.Default.EditorColorTab);
            footy2Control1.SetColor(Footy2Control.ColorPos.EOF, Settings.Default.EditorColorEOF);
            footy2Control1.SetColor(Footy2Control.ColorPos.CurLineUnder, Settings.Default.EditorColorCLineUnder);
            footy2Control1.SetColor(Footy2Control.ColorPos.LineNumBorder, Settings.Default.EditorColorLINENUMBORDER);
            footy2Control1.SetColor(Footy2Control.ColorPos.LineNumText, Settings.Default.EditorColorLINENUMTEXT);
            footy2Control1.SetColor(Footy2Control.ColorPos.CaretLine, Settings.Default.EditorColorCARETLINE);
            footy2Control1.SetColor(Footy2Control.ColorPos.RulerBackground, Settings.Default.EditorColorRULERBACKGROUND);
            footy2Control1.SetColor(Footy2Control.ColorPos.RulerText, Settings.Default.EditorColorRULERTEXT);
            footy2Control1.SetColor(Footy2Control.ColorPos.RulerLine, Settings.Default.EditorColorRULERLINE);
            footy2Control1.SetColor(Footy2Control.ColorPos.CaretPos, Settings.Default.EditorColorCARETPOS);
            footy2Control1.SetColor(Footy2Control.ColorPos.UrlText, Settings.Default.EditorColorURLTEXT);
            footy2Control1.SetColor(Footy2Control.ColorPos.UrlUnderline, Settings.Default.EditorColorURLUNDERLINE);
            footy2Control1.SetColor(Footy2Control.ColorPos.MailText, Settings.Default.EditorColorMAILTEXT);
            footy2Control1.SetColor(Footy2Control.ColorPos.MailUnderline, Settings.Default.EditorColorMAILUNDERLINE);
            SetHTMLColor();
        }

        /// <summary>
        /// Forwards the control's caret line and column to EditCurChanged subscribers.
        /// </summary>
        private void footy2Control1_MoveCaret(Object sender, MoveCaretEventArgs e)
        {
            // Line and Column are copied as the control reports them, without any offset.
            var sarg = new EventArgsEditState();
            sarg.Line = e.Line;
            sarg.Column = e.Column;
            CursolChanged(sarg);
        }

        /// <summary>
        /// Returns 0 on success, 1 for PointerNull, 2 for Permission and -1 for any other
        /// Footy2Exception. Other exception types propagate. The setting is stored only after both
        /// calls succeed. The size is cut to an integer, so 11.25 becomes 11.
        /// </summary>
        public int SetFont(System.Drawing.Font Font)
        {
            try
            {
                // Only the halfwidth face is set, and the font's style is not passed on.
                footy2Control1.SetFontFace(Footy2Control.FontMode.Halfwidth, Font.Name);
                footy2Control1.SetFontSize((int) Font.Size);
                Settings.Default.EditorFont = Font;
            }
            catch (Footy2Exception err)
            {
                if (err.Code == Footy2Exception.Errors.PointerNull) return (1);
                else if (err.Code == Footy2Exception.Errors.Permission) return (2);
                else return (-1);
            }
            return (0);
        }

        public System.Drawing.Font GetFont()
        {
            // Returns the stored setting rather than asking the control, so after a rejected
            // SetFont it is still the font stored before that call.
            return (Settings.Default.EditorFont);
        }

        ///<summary>オプションの設定を保存します</summary>
        public static void SaveSettings()
        {
            // Settings.Default raises SettingsSaving here, and its handler marks every value as
            // set before the write, so values still at their defaults are saved as real values
            // too.
            Settings.Default.Save();
        }

        /// <summary>
        /// Owns the context menu, which is created with this container, so Dispose releases it;
        /// child controls are disposed by the base class.
        /// </summary>
        private IContainer components;
        private ToolStrip toolStrip1;
        private Footy2Control footy2Control1;
        private OpenFileDialog oFD1;
        private SaveFileDialog sFD1;
        private ContextMenuStrip contextMenuStrip1;
        private ToolStripMenuItem 元に戻すToolStripMenuItem;
        private ToolStripMenuItem やり直しToolStripMenuItem;
        private ToolStripSeparator toolStripMenuItem1;
        private ToolStripMenuItem 切り取りTToolStripMenuItem;
        private ToolStripMenuItem コピーCToolStripMenuItem;
        private ToolStripMenuItem 貼り付けPToolStripMenuItem;
        private ToolStripSeparator toolStripMenuItem2;
        private ToolStripMenuItem すべて選択AToolStripMenuItem;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the toolbar above a docked footy2Control1 and the right-click menu. Its eight
        /// items, in the order Undo, Redo, separator, Cut, Copy, Paste, separator and SelectAll,
        /// call the wrappers above, and the tests click them by those indexes. It also wires
        /// MoveCaret and the UserControl's Load, which starts the colouring.
        /// </summary>
        private void InitializeComponent()
        {
            components = new Container();
            var editorPos1 = new EditorPos();
            toolStrip1 = new ToolStrip();
            footy2Control1 = new Footy2Control();
            contextMenuStrip1 = new ContextMenuStrip(components);
            元に戻すToolStripMenuItem = new ToolStripMenuItem();
            やり直しToolStripMenuItem = new ToolStripMenuItem();
            toolStripMenuItem1 = new ToolStripSeparator();
            切り取りTToolStripMenuItem = new ToolStripMenuItem();
            コピーCToolStripMenuItem = new ToolStripMenuItem();
            貼り付けPToolStripMenuItem = new ToolStripMenuItem();
            toolStripMenuItem2 = new ToolStripSeparator();
            すべて選択AToolStripMenuItem = new ToolStripMenuItem();
            oFD1 = new OpenFileDialog();
            sFD1 = new SaveFileDialog();
            contextMenuStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // toolStrip1
            // 
            toolStrip1.GripStyle = ToolStripGripStyle.Hidden;
            toolStrip1.Location = new Point(0, 0);
            toolStrip1.Name = "toolStrip1";
            toolStrip1.RenderMode = ToolStripRenderMode.System;
            toolStrip1.Size = new Size(568, 25);
            toolStrip1.TabIndex = 0;
            toolStrip1.Text = "toolStrip1";
            // 
            // footy2Control1
            // 
            footy2Control1.AllowDrop = true;
            footy2Control1.AutoRedraw = true;
            editorPos1.Line = 0;
            editorPos1.Pos = 0;
            footy2Control1.CaretPos = editorPos1;
            footy2Control1.ContextMenuStrip = contextMenuStrip1;
            footy2Control1.Dock = DockStyle.Fill;
            footy2Control1.Location = new Point(0, 25);
            footy2Control1.Name = "footy2Control1";
            footy2Control1.SelectedText = "";
            footy2Control1.ShiftLocked = false;
            footy2Control1.Size = new Size(568, 400);
            footy2Control1.TabIndex = 1;
            footy2Control1.ViewState = Footy2Control.ViewMode.Normal;
            footy2Control1.MoveCaret += new MoveCaretEventHandler(footy2Control1_MoveCaret);
            // 
            // contextMenuStrip1
            // 
            contextMenuStrip1.Items.AddRange(new ToolStripItem[]
                                                 {
                                                     元に戻すToolStripMenuItem, やり直しToolStripMenuItem, toolStripMenuItem1,
                                                     切り取りTToolStripMenuItem, コピーCToolStripMenuItem, 貼り付けPToolStripMenuItem,
                                                     toolStripMenuItem2, すべて選択AToolStripMenuItem
                                                 });
            contextMenuStrip1.Name = "contextMenuStrip1";
            contextMenuStrip1.RenderMode = ToolStripRenderMode.System;
            contextMenuStrip1.ShowImageMargin = false;
            contextMenuStrip1.Size = new Size(115, 148);
            // 
            // 元に戻すToolStripMenuItem
            // 
            元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem";
            元に戻すToolStripMenuItem.Size = new Size(114, 22);
            元に戻すToolStripMenuItem.Text = "元に戻す(&U)";
            元に戻すToolStripMenuItem.Click += (sender, e) => Undo();
            // 
            // やり直しToolStripMenuItem
            // 
            やり直しToolStripMenuItem.Name = "やり直しToolStripMenuItem";
            やり直しToolStripMenuItem.Size = new Size(114, 22);
            やり直しToolStripMenuItem.Text = "やり直し(&R)";
            やり直しToolStripMenuItem.Click += (sender, e) => Redo();
            // 
            // toolStripMenuItem1
            // 
            toolStripMenuItem1.Name = "toolStripMenuItem1";
            toolStripMenuItem1.Size = new Size(111, 6);
            // 
            // 切り取りTToolStripMenuItem
            // 
            切り取りTToolStripMenuItem.Name = "切り取りTToolStripMenuItem";
            切り取りTToolStripMenuItem.Size = new Size(114, 22);
            切り取りTToolStripMenuItem.Text = "切り取り(&T)";
            切り取りTToolStripMenuItem.Click += (sender, e) => Cut();
            // 
            // コピーCToolStripMenuItem
            // 
            コピーCToolStripMenuItem.Name = "コピーCToolStripMenuItem";
            コピーCToolStripMenuItem.Size = new Size(114, 22);
            コピーCToolStripMenuItem.Text = "コピー(&C)";
            コピーCToolStripMenuItem.Click += (sender, e) => Copy();
            // 
            // 貼り付けPToolStripMenuItem
            // 
            貼り付けPToolStripMenuItem.Name = "貼り付けPToolStripMenuItem";
            貼り付けPToolStripMenuItem.Size = new Size(114, 22);
            貼り付けPToolStripMenuItem.Text = "貼り付け(&P)";
            貼り付けPToolStripMenuItem.Click += (sender, e) => Paste();
            // 
            // toolStripMenuItem2
            // 
            toolStripMenuItem2.Name = "toolStripMenuItem2";
            toolStripMenuItem2.Size = new Size(111, 6);
            // 
            // すべて選択AToolStripMenuItem
            // 
            すべて選択AToolStripMenuItem.Name = "すべて選択AToolStripMenuItem";
            すべて選択AToolStripMenuItem.Size = new Size(114, 22);
            すべて選択AToolStripMenuItem.Text = "すべて選択(&A)";
            すべて選択AToolStripMenuItem.Click += (sender, e) => SelectAll();
            // 
            // sFD1
            // 
            sFD1.Filter = "HTML形式|*.html|テキスト ドキュメント|*.txt|すべてのファイル|*";
            // 
            // EditorFooty
            // 
            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            Controls.Add(footy2Control1);
            Controls.Add(toolStrip1);
            Name = "EditorFooty";
            Size = new Size(568, 425);
            Load += new EventHandler(footy2Control1_Load);
            contextMenuStrip1.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
