/*
 * A rich text editor control that loads and saves plain text through the project's File helper and
 * the open and save dialogs, and marks a brace pair near the caret in bold. Open, Save and
 * SaveName share Editfile as the current path. Each timer tick stores the caret in SelectionNow
 * and calls DisplayText. DisplayText resets the whole text to the default font and then bolds a
 * "{" just before the caret and the next "}" after it. The two fonts are built in Load, so
 * highlighting and the Bold button depend on Load having run.
 */
#region

using System;
using System.Drawing;
using System.Text.RegularExpressions;
using System.Windows.Forms;

#endregion

namespace MlIDE
{
    public class TDIDEditor : UserControl
    {
        /// <summary>
        /// Comes straight from the rich text box's own modified flag.
        /// </summary>
        public bool Modified
        {
            get { return (TextBox1.Modified); }
            private set { }
        }

        /// <summary>
        /// Stays null until Open or SaveName succeeds.
        /// </summary>
        private string Editfile;

        public string LanguageMode
        {
            get { return (LunguageMode); }
            set { LunguageMode = value; }
        }

        private String LunguageMode;

        /// <summary>
        /// This is the project's File type, not System.IO.File, which Save names in full.
        /// </summary>
        private File fs = new File();

        public TDIDEditor()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Both fonts copy the family, size and style of the selection font at load time, so
        /// highlighting keeps the box's font.
        /// </summary>
        private void TDIDEditor_Load(object sender, EventArgs e)
        {
            TextBox1.LanguageOption = RichTextBoxLanguageOptions.UIFonts;
            fontdef = new Font(TextBox1.SelectionFont.FontFamily, TextBox1.SelectionFont.Size,
                               TextBox1.SelectionFont.Style);
            fontbold = new Font(TextBox1.SelectionFont.FontFamily, TextBox1.SelectionFont.Size,
                                TextBox1.SelectionFont.Style | FontStyle.Bold);
        }

        /// <summary>
        /// Returns true only when the dialog is confirmed, and only then are the text and path
        /// replaced.
        /// </summary>
        public bool Open()
        {
            if (oFD1.ShowDialog() == DialogResult.OK)
            {
                TextBox1.Text = fs.LoadText(oFD1.FileName);
                Editfile = oFD1.FileName;
                return (true);
            }
            return (false);
        }

        /// <summary>
        /// File.Exists returns false for a null or missing path, so an unsaved or deleted file goes
        /// through the save dialog instead.
        /// </summary>
        public bool Save()
        {
            if (!System.IO.File.Exists(Editfile))
            {
                return (SaveName());
            }
            else
            {
                return (fs.SaveText(Editfile, TextBox1.Text));
            }
        }

        /// <summary>
        /// Returns true whenever the dialog is confirmed, whatever fs.SaveText reports.
        /// </summary>
        public bool SaveName()
        {
            if (sFD1.ShowDialog() == DialogResult.OK)
            {
                fs.SaveText(sFD1.FileName, TextBox1.Text);
                Editfile = sFD1.FileName;
                return (true);
            }
            return (false);
        }

        /// <summary>
        /// Editfile is left as it was, so a later Save writes to the last path if that file still
        /// exists.
        /// </summary>
        public void New()
        {
            TextBox1.Text = string.Empty;
        }

        /// <summary>
        /// Resetting the font of the whole text first clears the bold from the previous tick before
        /// new braces are marked.
        /// </summary>
        public void DisplayText()
        {
            TextBox1.SelectAll();
            TextBox1.SelectionFont = fontdef;
            TextBox1.SelectionStart = SelectionNow;
            DisplayHtmlText();
            DisplayEditText();
            TextBox1.SelectionStart = SelectionNow;
            TextBox1.SelectionLength = 0;
        }

        public void DisplayHtmlText()
        {
            Regex.Replace(TextBox1.Rtf, "<html>", "\\b <html>\\b0 ");
        }

        public void DisplayEditText()
        {
            // For the text "a{b}" with the caret at 2, the character at 1 is "{", so it is bolded.
            // The search from 2 then finds "}" at 3.
            if ((TextBox1.SelectionStart != 0) && (TextBox1.Text.Substring(TextBox1.SelectionStart - 1, 1) == "{"))
            {
                TextBox1.SelectionStart = TextBox1.SelectionStart - 1;
                TextBox1.SelectionLength = 1;
                TextBox1.SelectionFont = fontbold;
                TextBox1.SelectionStart = SelectionNow;
                // The search takes the first "}" after the caret without counting nesting, so for
                // "{a{b}}" with the caret at 1 it finds index 4.
                int closeBrace = TextBox1.Text.IndexOfAny("}".ToCharArray(), SelectionNow);
                Console.WriteLine(closeBrace);
                if (closeBrace != -1)
                {
                    TextBox1.SelectionStart = closeBrace;
                    TextBox1.SelectionLength = 1;
                    TextBox1.SelectionFont = fontbold;
                }
            }
            // Putting back the caret with a zero-length selection and the default font makes new
            // typing come out unbolded.
            TextBox1.SelectionStart = SelectionNow;
            TextBox1.SelectionFont = fontdef;
        }

        private void timer1_Tick(object sender, EventArgs e)
        {
            // The caret is captured before DisplayText moves the selection around.
            SelectionNow = TextBox1.SelectionStart;
            DisplayText();
        }

        private Font fontdef;
        private Font fontbold;
        private int SelectionNow;

        /// <summary>
        /// Applies bold to the current selection, or to new typing when nothing is selected.
        /// </summary>
        private void Bold_Click(object sender, EventArgs e)
        {
            TextBox1.SelectionFont = fontbold;
        }

        private void _DEBUG_Click(object sender, EventArgs e)
        {
            // Shows the box's raw RTF for inspection.
            MessageBox.Show(TextBox1.Rtf);
            // The sample goes through a box of its own to the temporary folder: the document stays as it is.
            var sample = new RichTextBox();
            sample.Rtf =
                "{\\rtf1\\ansi\\ansicpg932\\deff0\\deflang1033\\deflangfe1041{\\fonttbl{\\f0\fnil\\fcharset128 MS UI Gothic;}}\\viewkind4\\uc1\\pard\\lang1041\\f0\\fs23 Hello \\b world! \\b0\\par";
            sample.SaveFile(System.IO.Path.Combine(System.IO.Path.GetTempPath(), "test.rtf"));
            sample.Dispose();
        }

        private System.ComponentModel.IContainer components;
        private RichTextBox TextBox1;
        private ToolStrip toolStrip1;
        private ToolStripComboBox toolStripComboBox1;
        private ToolStripButton _DEBUG;
        private ToolStripButton Bold;
        private Timer timer1;
        private OpenFileDialog oFD1;
        private SaveFileDialog sFD1;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof (TDIDEditor));
            TextBox1 = new RichTextBox();
            toolStrip1 = new ToolStrip();
            toolStripComboBox1 = new ToolStripComboBox();
            _DEBUG = new ToolStripButton();
            Bold = new ToolStripButton();
            timer1 = new Timer(components);
            oFD1 = new OpenFileDialog();
            sFD1 = new SaveFileDialog();
            toolStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // TextBox1
            // 
            TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None;
            TextBox1.Dock = System.Windows.Forms.DockStyle.Fill;
            TextBox1.Font = new Font("MS UI Gothic", 11.25F, FontStyle.Regular, GraphicsUnit.Point, ((byte) (128)));
            TextBox1.Location = new Point(0, 25);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new Size(513, 306);
            TextBox1.TabIndex = 0;
            TextBox1.Text = "";
            // 
            // toolStrip1
            // 
            toolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden;
            toolStrip1.Items.AddRange(new ToolStripItem[]
                                          {toolStripComboBox1, _DEBUG, Bold});
            toolStrip1.Location = new Point(0, 0);
            toolStrip1.Name = "toolStrip1";
            toolStrip1.RenderMode = ToolStripRenderMode.System;
            toolStrip1.Size = new Size(513, 25);
            toolStrip1.TabIndex = 1;
            toolStrip1.Text = "toolStrip1";
            // 
            // toolStripComboBox1
            // 
            toolStripComboBox1.Name = "toolStripComboBox1";
            toolStripComboBox1.Size = new Size(121, 25);
            // 
            // _DEBUG
            // 
            _DEBUG.Alignment = ToolStripItemAlignment.Right;
            _DEBUG.DisplayStyle = ToolStripItemDisplayStyle.Text;
            _DEBUG.Image = ((Image) (resources.GetObject("_DEBUG.Image")));
            _DEBUG.ImageTransparentColor = Color.Magenta;
            _DEBUG.Name = "_DEBUG";
            _DEBUG.Overflow = ToolStripItemOverflow.Always;
            _DEBUG.Size = new Size(48, 16);
            _DEBUG.Text = "DEBUG";
            _DEBUG.Click += new EventHandler(_DEBUG_Click);
            // 
            // Bold
            // 
            Bold.DisplayStyle = ToolStripItemDisplayStyle.Text;
            Bold.Image = ((Image) (resources.GetObject("Bold.Image")));
            Bold.ImageTransparentColor = Color.Magenta;
            Bold.Name = "Bold";
            Bold.Size = new Size(32, 22);
            Bold.Text = "Bold";
            Bold.Click += new EventHandler(Bold_Click);
            // 
            // timer1
            // 
            timer1.Tick += new EventHandler(timer1_Tick);
            // 
            // sFD1
            // 
            sFD1.Filter = "HTML形式|*.html|テキスト ドキュメント|*.txt|すべてのファイル|*";
            // 
            // TDIDEditor
            // 
            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            Controls.Add(TextBox1);
            Controls.Add(toolStrip1);
            Name = "TDIDEditor";
            Size = new Size(513, 331);
            Load += new EventHandler(TDIDEditor_Load);
            toolStrip1.ResumeLayout(false);
            toolStrip1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
