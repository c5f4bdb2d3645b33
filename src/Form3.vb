Public Class Form3

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub btn_OK_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.ClickButtonArea
        Save_INI("")
        ' Hidden rather than closed, so the form keeps its entered values.
        Me.Visible = False
    End Sub

End Class
