''' <summary>
''' Exposes public FromView and CFGID fields, and its Load event handler runs no code.
''' </summary>
Public Class frmCopy_DataSheet_Copy_ShotGun

    Public FromView As Boolean
    Public CFGID As Integer

    Private Sub frmCopy_DataSheet_Copy_ShotGun_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
