' Declares an empty public class and imports the DevExpress print preview namespace.
Imports DevExpress.XtraPrinting.Preview

Public Class rptAvisoSinistroRE

End Class
