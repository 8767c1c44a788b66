' Stand-in for System.Diagnostics.Process, written from the program's use: the program's Process.Start of a document or an address opens it with the desktop's program as on Windows (stubs/WinForms).
' It is the program's own (Friend, and Embedded: the compilers of other assemblies, the tests among them, do not see it), so that elsewhere System.Diagnostics.Process is not ambiguous.
Namespace Global.System.Diagnostics
    <Global.Microsoft.CodeAnalysis.Embedded>
    Friend Class Process
        Inherits Global.WinFormsStandIn.Processo
    End Class
End Namespace

Namespace Global.Microsoft.CodeAnalysis
    <Embedded>
    Friend NotInheritable Class EmbeddedAttribute
        Inherits Global.System.Attribute
    End Class
End Namespace
