Imports System.Web.UI.WebControls

Namespace Global.samm_controles
    Public Class controles_general_unificar : Inherits System.Web.UI.UserControl
        ''' <summary>
        ''' The label shows this value; if it is never set, it stays 0 and the label reads "Origen:
        ''' 0".
        ''' </summary>
        Public a_int_idOrigen As Integer
        Public a_bol_OpcionEliminarOrigen As Boolean

        ''' <summary>
        ''' Clearing first lets repeated calls rebuild the children without duplicating them.
        ''' </summary>
        Public Sub s_enlazar()
            Controls.Clear()
            Controls.Add(New Label With {.Text = "Origen: " & a_int_idOrigen})
            ' The checkbox is added only when the option flag is true.
            If a_bol_OpcionEliminarOrigen Then Controls.Add(New CheckBox With {.Text = "Eliminar origen"})
        End Sub
    End Class
End Namespace
