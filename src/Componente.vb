''' <summary>
''' Base user control whose overridable method lets a page pass it one string.
''' </summary>
Public Class Componente : Inherits System.Web.UI.UserControl
    Public Overridable Sub s_establecerParametro(ByVal p_str As String)
    End Sub
End Class
