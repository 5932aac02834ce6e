// Stand-in for ManagedFooty2, the .NET wrapper over the Windows-only native Footy2 editor control,
// which can't be had here. It holds only the members that MlIDE.EditorFooty calls, and does their
// work on a RichTextBox, which runs under Mono.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace ManagedFooty2
{
    public delegate void MoveCaretEventHandler(object sender, MoveCaretEventArgs e);

    /// <summary>The caret's line and column, both counted from 1.</summary>
    public class MoveCaretEventArgs : EventArgs
    {
        public MoveCaretEventArgs(int line, int column)
        {
            Line = line;
            Column = column;
        }

        public int Line { get; private set; }

        public int Column { get; private set; }
    }

    /// <summary>A caret position: line and position in it, both counted from 0.</summary>
    public class EditorPos
    {
        public int Line { get; set; }

        public int Pos { get; set; }
    }

    /// <summary>Which other emphasis rules may colour text inside a rule's matches.</summary>
    public class PermitLevel
    {
        internal bool AllowsAll { get; private set; }

        public void AllowAll()
        {
            AllowsAll = true;
        }
    }

    public class Footy2Exception : Exception
    {
        public enum Errors
        {
            PointerNull,
            Permission
        }

        public Footy2Exception(Errors code) : base(code.ToString())
        {
            Code = code;
        }

        public Errors Code { get; private set; }
    }

    public class Footy2Control : RichTextBox
    {
        public enum CharSetMode { ShiftJis }

        public enum LineMode { CrLf }

        [Flags]
        public enum SearchFlags { UsePermissions = 1, Backward = 2 }

        public enum EmpMode { DelimitedWord, StringWithQuote_AllowInline, PreferableEnd_LineOut }

        public enum EmpType { CaseAndMbsDependent, CaseInDependent }

        [Flags]
        public enum IndependentFlags { Default = 0, MbsDependent_3_MbsNumAlphaBlank_0 = 1, ForceKeyWordCaps = 2 }

        public enum ColorPos
        {
            Text, Background, CrLF, HalfSpace, NormalSpace, TAB, EOF, CurLineUnder, LineNumBorder, LineNumText,
            CaretLine, RulerBackground, RulerText, RulerLine, CaretPos, UrlText, UrlUnderline, MailText, MailUnderline
        }

        public enum FontMode { Halfwidth }

        public enum ViewMode { Normal }

        private class Emphasis
        {
            public Regex Pattern;
            public int Level;
            public PermitLevel Permit;
            public Color Color;
        }

        private readonly List<Emphasis> emphases = new List<Emphasis>();

        // Set while the control changes its own text or colours, so that no edit or caret move is reported.
        private bool quiet;

        private bool edited;

        // Texts before each edit, and texts undone; shownText is the text as the last edit left it.
        private readonly Stack<string> undone = new Stack<string>(), redone = new Stack<string>();
        private string shownText = "";

        public Footy2Control()
        {
            AcceptsTab = true;
            WordWrap = false;
            DetectUrls = false;
        }

        public event MoveCaretEventHandler MoveCaret;

        public bool AutoRedraw { get; set; }

        public bool ShiftLocked { get; set; }

        public ViewMode ViewState { get; set; }

        public bool IsEdited
        {
            get { return edited; }
        }

        public EditorPos CaretPos
        {
            get
            {
                int line = GetLineFromCharIndex(SelectionStart);
                return new EditorPos { Line = line, Pos = SelectionStart - GetFirstCharIndexFromLine(line) };
            }
            set { Select(Math.Max(GetFirstCharIndexFromLine(value.Line), 0) + value.Pos, 0); }
        }

        public void CreateNew()
        {
            SetContent(string.Empty);
        }

        public void ReadFile(string path, CharSetMode charSet)
        {
            SetContent(System.IO.File.ReadAllText(path, GetEncoding(charSet)));
        }

        /// <summary>CRLF is the one line end that EditorFooty names.</summary>
        public void SaveFile(string path, CharSetMode charSet, LineMode lineMode)
        {
            System.IO.File.WriteAllText(path, Regex.Replace(Text, "\r\n|\r|\n", "\r\n"), GetEncoding(charSet));
            edited = false;
        }

        /// <summary>Shift_JIS is the one charset that EditorFooty names.</summary>
        private static Encoding GetEncoding(CharSetMode charSet)
        {
            return Encoding.GetEncoding("shift_jis");
        }

        private void SetContent(string text)
        {
            ShowText(text);
            Select(0, 0);
            edited = false;
            undone.Clear();
            redone.Clear();
        }

        private void ShowText(string text)
        {
            quiet = true;
            Text = text;
            shownText = Text;
            quiet = false;
            ApplyEmphasis();
        }

        public new void Undo()
        {
            Restore(undone, redone);
        }

        public new void Redo()
        {
            Restore(redone, undone);
        }

        private void Restore(Stack<string> from, Stack<string> to)
        {
            if (from.Count == 0) return;
            to.Push(Text);
            ShowText(from.Pop());
            edited = true;
        }

        /// <summary>Selects the next match after the selection, or with Backward the last one before it.</summary>
        public bool SearchText(string text, SearchFlags flags)
        {
            int found;
            if ((flags & SearchFlags.Backward) != 0)
                found = SelectionStart > 0 ? Text.LastIndexOf(text, SelectionStart - 1, StringComparison.Ordinal) : -1;
            else
                found = Text.IndexOf(text, SelectionStart + SelectionLength, StringComparison.Ordinal);
            if (found < 0) return false;
            Select(found, text.Length);
            return true;
        }

        /// <summary>Pastes the clipboard's plain text: Mono's RichTextBox would add the line end of the pasted RTF.</summary>
        public new void Paste()
        {
            SelectedText = Clipboard.GetText();
        }

        /// <summary>Only the text and background colours are drawn; this control has no ruler, line numbers or marks.</summary>
        public void SetColor(ColorPos pos, Color color)
        {
            if (pos == ColorPos.Text) ForeColor = color;
            else if (pos == ColorPos.Background) BackColor = color;
        }

        public void SetFontFace(FontMode mode, string face)
        {
            if (face == null) throw new Footy2Exception(Footy2Exception.Errors.PointerNull);
            Font = new Font(face, Font.Size);
        }

        public void SetFontSize(int size)
        {
            Font = new Font(Font.FontFamily, size);
        }

        public void ClearEmphasis()
        {
            emphases.Clear();
        }

        /// <summary>
        /// A delimited word is matched where no letter or digit adjoins its letter or digit ends; a quoted string
        /// ends on its line; a PreferableEnd span runs to its end mark or to the end of the text.
        /// </summary>
        public void AddEmphasis(string start, string end, EmpMode mode, EmpType type, int level, PermitLevel permit,
                                IndependentFlags flags, Color color)
        {
            string pattern = Regex.Escape(start);
            if (mode == EmpMode.DelimitedWord)
            {
                if (char.IsLetterOrDigit(start[0])) pattern = "(?<![\\p{L}\\p{N}_])" + pattern;
                if (char.IsLetterOrDigit(start[start.Length - 1])) pattern += "(?![\\p{L}\\p{N}_])";
            }
            else if (mode == EmpMode.StringWithQuote_AllowInline)
                pattern += "[^\r\n]*?" + Regex.Escape(end);
            else
                pattern += "[\\s\\S]*?(" + Regex.Escape(end) + "|$(?![\\s\\S]))";
            RegexOptions options = type == EmpType.CaseInDependent ? RegexOptions.IgnoreCase : RegexOptions.None;
            emphases.Add(new Emphasis { Pattern = new Regex(pattern, options), Level = level, Permit = permit, Color = color });
        }

        public void FlushEmphasis()
        {
            ApplyEmphasis();
        }

        /// <summary>
        /// Colours the text by the rules, lower levels first; a later match may colour over an earlier one only
        /// where that one's permit allows all.
        /// </summary>
        private void ApplyEmphasis()
        {
            string text = Text;
            var owner = new Emphasis[text.Length];
            foreach (Emphasis rule in emphases.OrderBy(r => r.Level))
            {
                foreach (Match m in rule.Pattern.Matches(text))
                {
                    if (owner.Skip(m.Index).Take(m.Length).Any(o => o != null && !o.Permit.AllowsAll)) continue;
                    for (int i = m.Index; i < m.Index + m.Length; i++) owner[i] = rule;
                }
            }
            quiet = true;
            int selectionStart = SelectionStart, selectionLength = SelectionLength;
            SelectAll();
            SelectionColor = ForeColor;
            for (int i = 0, j; i < text.Length; i = j)
            {
                for (j = i + 1; j < text.Length && owner[j] == owner[i]; j++) { }
                if (owner[i] == null) continue;
                Select(i, j - i);
                SelectionColor = owner[i].Color;
            }
            Select(selectionStart, selectionLength);
            quiet = false;
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (quiet) return;
            edited = true;
            undone.Push(shownText);
            redone.Clear();
            shownText = Text;
            // Colours set while Mono's RichTextBox handles a keystroke are lost: they are set once the edit is done.
            if (IsHandleCreated) BeginInvoke((Action)ApplyEmphasis);
        }

        protected override void OnSelectionChanged(EventArgs e)
        {
            base.OnSelectionChanged(e);
            if (quiet || MoveCaret == null) return;
            EditorPos pos = CaretPos;
            MoveCaret(this, new MoveCaretEventArgs(pos.Line + 1, pos.Pos + 1));
        }
    }
}
