using System.CodeDom.Compiler;
using System.ComponentModel;

namespace Logger_VS2010.My
{
    [GeneratedCode("MyTemplate", "11.0.0.0")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    static class MyProject
    {
        internal static readonly MyComputer Computer = new MyComputer();
    }
}
