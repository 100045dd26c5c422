' Passes a string parameter to the embedded uni_unificar control as its numeric source id, sets
' that control's delete-source option, then binds it.
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Public Class controles_ter_pop_unificarContacto : Inherits Componente


#Region "Propiedades"
    ''' <summary>
    ''' Shadows the inherited member to return the context profile cast to DefaultProfile.
    ''' </summary>
    Protected Shadows ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    Protected Shadows ReadOnly Property ApplicationInstance() As System.Web.HttpApplication
        Get
            Return Me.Context.ApplicationInstance
        End Get
    End Property
#End Region

#Region "métodos"
    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)
        ' CInt throws on non-numeric text, so the parameter must be an integer string.
        uni_unificar.a_int_idOrigen = CInt(p_str)
        uni_unificar.a_bol_OpcionEliminarOrigen = True
        ' Called after both properties are set, so binding sees this id and option.
        uni_unificar.s_enlazar()
    End Sub

#End Region

End Class
