''' <summary>
''' 关于: the program's title and version, as the main window's caption gives them, and its icon.
''' The OK button closes the dialog through its DialogResult.
''' </summary>
Public Class about

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.ssq
        Pbx_icon.Image = My.Resources.ssq.ToBitmap()
        Lb_title.Text = My.Forms.Fm1.Text
    End Sub

End Class
