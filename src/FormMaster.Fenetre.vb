' Runs the main window's lifecycle. On load it restores the saved window state, sets the title and
' loads the language. It then starts a background worker that fills the map tree, and leaves the
' search and save controls disabled. Menu handlers open the about, help and settings dialogs, or
' save through FormLoader. Both exit paths check the shared BOOL_MAJ flag: when it is set, the
' user is asked whether to save before SetCloseForm stores the window size and ends the
' application.
Imports Tr_Explorer.AccesData

Partial Public Class FormMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one language object serves every instance; SaveAndQuit reads its save prompt from
    ''' it.
    ''' </summary>
    Public Shared INSTANCE_LANGUE As New Class_Langues

#Region "FORM"
    Private Sub FormMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ciClone.NumberFormat.NumberDecimalSeparator = "."
            SetOpenForm()
            Panel_InfoBulle.Visible = False

            ' Restores the state written by SetCloseForm; when maximized was saved, the stored
            ' size is not applied.
            If My.Settings.FormMasterMaxSize = True Then
                Me.WindowState = FormWindowState.Maximized
            Else
                Me.Size = My.Settings.FormMasterSize
            End If

            STR_LOGICIEL_NOM = " " & My.Application.Info.Title & " - " & String.Format("Version {0}", My.Application.Info.Version.ToString)
            Me.Text = STR_LOGICIEL_NOM
            ChargeLangue(My.Settings.Code_Langue)
            ActiveBgw()
            CheckFiltreValue(True)
            ' Search, save and the result grid stay disabled until a later ActiveMenu(True) call.
            ActiveMenu(False)
            ActiveToolBar(False)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub FormMaster_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Same routing as the Quitter menu item, so closing by the window frame also offers to
            ' save pending changes.
            If BOOL_MAJ = True Then
                SaveAndQuit()
            Else
                SetCloseForm()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub SetOpenForm()
        Try
            ' Opacity is clamped at 1, so from 0 the loop ends after about 20 steps of 0.05; it
            ' runs on the UI thread with no pause between steps.
            While (Me.Opacity < 1)
                Me.Opacity += 0.05
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub SetCloseForm()
        Try
            ' Only a non-maximized size is written, so a maximized window keeps the last normal
            ' size for the next launch.
            If Me.WindowState = FormWindowState.Maximized Then
                My.Settings.FormMasterMaxSize = True
            Else
                My.Settings.FormMasterSize = Me.Size
                My.Settings.FormMasterMaxSize = False
            End If
            My.Settings.Save()
            While (Me.Opacity > 0)
                Me.Opacity = Me.Opacity - 0.05
            End While
            Me.Dispose()
            Me.Close()
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub ActiveMenu(ByVal value As Boolean)
        Try
            EnregistrerToolStripMenuItem.Enabled = value
            ButtonAppliquer.Enabled = value
            ButtonCocher.Enabled = value
            TextBox_Recherche_Titre.Enabled = value
            Button_Initialiser.Enabled = value
            Button_Chercher.Enabled = value
            DataGridView_Result.Enabled = value
            ' Only disabling passes the grid to DataGridviewColonnes; enabling leaves its columns
            ' unchanged.
            If value = False Then
                DataGridviewColonnes(DataGridView_Result)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Try

            If BOOL_MAJ = True Then
                SaveAndQuit()
            Else
                SetCloseForm()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub AProposToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AProposToolStripMenuItem.Click
        Try
            AboutBox.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Try
            FormLoader.Sauvegarder()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AideToolStripMenuItem.Click
        Try
            Help.ShowHelp(Me, "http://aide.example/aide/introduction.aspx")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ParametresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParametresToolStripMenuItem.Click
        ' Disposing after the dialog closes means the next use of the default instance
        ' FormParametres creates a fresh form.
        FormParametres.ShowDialog()
        FormParametres.Dispose()
    End Sub

    Public Sub ActiveBgw()
        Try
            ' RunWorkerAsync throws if the worker is still busy, so a second call shows that error
            ' instead of starting another load.
            bgw_chargement.RunWorkerAsync()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub bgw_chargement_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgw_chargement.DoWork
        ' Runs off the UI thread; the worker is passed on so InitTreeView can report each node as
        ' progress rather than touching TreeView_Map itself.
        InitTreeView(STR_CONFIG_MAPS, CType(sender, System.ComponentModel.BackgroundWorker))
    End Sub
    Private Sub bgw_chargement_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bgw_chargement.ProgressChanged
        Try
            ' Runs on the UI thread, where adding the node carried in UserState to the tree is
            ' allowed.
            TreeView_Map.Nodes.Add(CType(e.UserState, TreeNode))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Asks whether to save the personal database (Yes saves it), then quits. BOOL_MAJ is cleared
    ''' first, so the closing that follows does not ask again.
    ''' </summary>
    Public Sub SaveAndQuit()
        Try
            If MsgBox(INSTANCE_LANGUE.Map_MessageSauvegarde, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                FormLoader.Sauvegarder()
            End If
            BOOL_MAJ = False
            SetCloseForm()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
