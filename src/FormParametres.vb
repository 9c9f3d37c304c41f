''' <summary>
''' Paramètres: language of the interface (FR or ENG, used at the next start) and the login and
''' password of the web account, stored in My.Settings.
''' </summary>
Public Class FormParametres

    ''' <summary>
    ''' Fills the labels and fields every time the form becomes visible, so they follow the current
    ''' language object and the stored settings; hiding the form exits early.
    ''' </summary>
    Private Sub FormParametres_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Dim INSTANCE_LANGUE As Class_Langues = FormMaster.INSTANCE_LANGUE
        Me.Text = INSTANCE_LANGUE.Param_TitreFenetre
        Label_CfgLogiciel.Text = INSTANCE_LANGUE.Param_CfgLogiciel
        Label_Langue.Text = INSTANCE_LANGUE.Param_SelectLangue
        Label_CfgCptInternet.Text = INSTANCE_LANGUE.Param_CfgCptInternet
        Label_Login.Text = INSTANCE_LANGUE.Param_User_Login
        Label_Pwd.Text = INSTANCE_LANGUE.Param_User_Pwd
        Button_Enregistrer.Text = INSTANCE_LANGUE.Param_Enregistrer
        Button_Annuler.Text = INSTANCE_LANGUE.Param_Annuler
        ComboBox_Langue.Items.Clear()
        ComboBox_Langue.Items.AddRange(New Object() {INSTANCE_LANGUE.Param_SelectLangueFr, INSTANCE_LANGUE.Param_SelectLangueEng})
        ' Any stored code other than "ENG", including an empty one, selects the French entry at
        ' index 0.
        ComboBox_Langue.SelectedIndex = If(My.Settings.Code_Langue = "ENG", 1, 0)
        TextBox_Login.Text = My.Settings.User_Login
        TextBox_Pwd.Text = My.Settings.User_Pwd
    End Sub

    Private Sub Button_Enregistrer_Click(sender As Object, e As EventArgs) Handles Button_Enregistrer.Click
        Try
            ' Only index 1 gives "ENG"; any other index, including -1 when nothing is selected,
            ' saves "FR".
            Dim StrCodeLangue As String = If(ComboBox_Langue.SelectedIndex = 1, "ENG", "FR")
            ' The message appears only when the language differs from the stored one, but the
            ' settings are saved either way.
            If StrCodeLangue <> My.Settings.Code_Langue Then
                MsgBox(FormMaster.INSTANCE_LANGUE.Param_SelectLangueMessage)
            End If
            My.Settings.Code_Langue = StrCodeLangue
            My.Settings.User_Login = TextBox_Login.Text
            My.Settings.User_Pwd = TextBox_Pwd.Text
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is written here, and the fields are reloaded from My.Settings when the form is next
    ''' shown.
    ''' </summary>
    Private Sub Button_Annuler_Click(sender As Object, e As EventArgs) Handles Button_Annuler.Click
        Me.Close()
    End Sub

End Class
