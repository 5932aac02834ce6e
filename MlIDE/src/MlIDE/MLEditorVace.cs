/*
 * Defines a public class that has only an empty constructor.
 */
using ManagedFooty2;

namespace MlIDE
{
    public class MLEditorVace
    {
        public MLEditorVace()
        {
        }
    }
}
