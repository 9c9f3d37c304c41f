''' <summary>
''' A propos: the program's title and version and its description.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.Text = FormMaster.INSTANCE_LANGUE.APropos_TitreFenetre & " " & My.Application.Info.Title
        Label_ProductName.Text = My.Application.Info.Title
        Label_Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        TextBox_Description.Text = FormMaster.INSTANCE_LANGUE.APropos_Description
    End Sub

End Class
