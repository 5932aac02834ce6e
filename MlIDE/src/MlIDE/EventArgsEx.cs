using System;

namespace MlIDE
{
    /// <summary>
    /// Carries a message with an event; EditorFooty puts the file path in it.
    /// </summary>
    public class EventArgsEx : EventArgs
    {
        public string Message { get; set; }
    }

    /// <summary>
    /// Caret position reported by EditorFooty.EditCurChanged.
    /// </summary>
    public class EventArgsEditState : EventArgs
    {
        public int Line { get; set; }

        public int Column { get; set; }
    }
}
