''' <summary>
''' Loads a Componente control into the form, then hands it the request's id value.
''' </summary>
Public Class pop : Inherits System.Web.UI.Page
    Sub Page_Load()
        Dim l_com As Componente = LoadControl("unificarContacto.ascx")
        Form.Controls.Add(l_com)
        l_com.s_establecerParametro(Request("id"))
    End Sub
End Class
