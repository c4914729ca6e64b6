' Stand-in for the IrisSkin skinning engine (Sunisoft.IrisSkin.SkinEngine): it keeps its settings and draws nothing.

Namespace Global.Sunisoft.IrisSkin

    Public Class SkinEngine
        Inherits System.ComponentModel.Component

        Public Property SerialNumber As String = ""
        Public Property SkinFile As String = ""

        Public Sub New(owner As System.ComponentModel.Component)
        End Sub

    End Class

End Namespace
