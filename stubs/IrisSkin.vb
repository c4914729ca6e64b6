' Stand-in for the IrisSkin skinning engine (Sunisoft.IrisSkin.SkinEngine): it draws nothing.
Option Strict On

Namespace Global.Sunisoft.IrisSkin

    Public Class SkinEngine
        Inherits System.ComponentModel.Component

        Private _serialNumber As String = ""
        Private _skinFile As String = ""

        Public Sub New()
        End Sub

        Public Sub New(owner As System.ComponentModel.Component)
        End Sub

        Public Property SerialNumber As String
            Get
                Return _serialNumber
            End Get
            Set(value As String)
                _serialNumber = value
            End Set
        End Property

        Public Property SkinFile As String
            Get
                Return _skinFile
            End Get
            Set(value As String)
                _skinFile = value
            End Set
        End Property

    End Class

End Namespace
