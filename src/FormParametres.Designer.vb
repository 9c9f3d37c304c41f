<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormParametres
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_CfgLogiciel = New System.Windows.Forms.Label()
        Me.Label_Langue = New System.Windows.Forms.Label()
        Me.ComboBox_Langue = New System.Windows.Forms.ComboBox()
        Me.Label_CfgCptInternet = New System.Windows.Forms.Label()
        Me.Label_Login = New System.Windows.Forms.Label()
        Me.TextBox_Login = New System.Windows.Forms.TextBox()
        Me.Label_Pwd = New System.Windows.Forms.Label()
        Me.TextBox_Pwd = New System.Windows.Forms.TextBox()
        Me.Button_Enregistrer = New System.Windows.Forms.Button()
        Me.Button_Annuler = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_CfgLogiciel
        '
        Me.Label_CfgLogiciel.Location = New System.Drawing.Point(12, 12)
        Me.Label_CfgLogiciel.Name = "Label_CfgLogiciel"
        Me.Label_CfgLogiciel.Size = New System.Drawing.Size(360, 20)
        Me.Label_CfgLogiciel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label_Langue
        '
        Me.Label_Langue.Location = New System.Drawing.Point(12, 40)
        Me.Label_Langue.Name = "Label_Langue"
        Me.Label_Langue.Size = New System.Drawing.Size(130, 20)
        '
        'ComboBox_Langue
        '
        Me.ComboBox_Langue.Location = New System.Drawing.Point(150, 37)
        Me.ComboBox_Langue.Name = "ComboBox_Langue"
        Me.ComboBox_Langue.Size = New System.Drawing.Size(220, 21)
        Me.ComboBox_Langue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label_CfgCptInternet
        '
        Me.Label_CfgCptInternet.Location = New System.Drawing.Point(12, 75)
        Me.Label_CfgCptInternet.Name = "Label_CfgCptInternet"
        Me.Label_CfgCptInternet.Size = New System.Drawing.Size(360, 20)
        Me.Label_CfgCptInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label_Login
        '
        Me.Label_Login.Location = New System.Drawing.Point(12, 103)
        Me.Label_Login.Name = "Label_Login"
        Me.Label_Login.Size = New System.Drawing.Size(130, 20)
        '
        'TextBox_Login
        '
        Me.TextBox_Login.Location = New System.Drawing.Point(150, 100)
        Me.TextBox_Login.Name = "TextBox_Login"
        Me.TextBox_Login.Size = New System.Drawing.Size(220, 20)
        '
        'Label_Pwd
        '
        Me.Label_Pwd.Location = New System.Drawing.Point(12, 131)
        Me.Label_Pwd.Name = "Label_Pwd"
        Me.Label_Pwd.Size = New System.Drawing.Size(130, 20)
        '
        'TextBox_Pwd
        '
        Me.TextBox_Pwd.Location = New System.Drawing.Point(150, 128)
        Me.TextBox_Pwd.Name = "TextBox_Pwd"
        Me.TextBox_Pwd.Size = New System.Drawing.Size(220, 20)
        Me.TextBox_Pwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Button_Enregistrer
        '
        Me.Button_Enregistrer.Location = New System.Drawing.Point(12, 170)
        Me.Button_Enregistrer.Name = "Button_Enregistrer"
        Me.Button_Enregistrer.Size = New System.Drawing.Size(230, 25)
        '
        'Button_Annuler
        '
        Me.Button_Annuler.Location = New System.Drawing.Point(250, 170)
        Me.Button_Annuler.Name = "Button_Annuler"
        Me.Button_Annuler.Size = New System.Drawing.Size(120, 25)
        '
        'FormParametres
        '
        Me.ClientSize = New System.Drawing.Size(384, 208)
        Me.Controls.Add(Me.Label_CfgLogiciel)
        Me.Controls.Add(Me.Label_Langue)
        Me.Controls.Add(Me.ComboBox_Langue)
        Me.Controls.Add(Me.Label_CfgCptInternet)
        Me.Controls.Add(Me.Label_Login)
        Me.Controls.Add(Me.TextBox_Login)
        Me.Controls.Add(Me.Label_Pwd)
        Me.Controls.Add(Me.TextBox_Pwd)
        Me.Controls.Add(Me.Button_Enregistrer)
        Me.Controls.Add(Me.Button_Annuler)
        Me.AcceptButton = Me.Button_Enregistrer
        Me.CancelButton = Me.Button_Annuler
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormParametres"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_CfgLogiciel As System.Windows.Forms.Label
    Friend WithEvents Label_Langue As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Langue As System.Windows.Forms.ComboBox
    Friend WithEvents Label_CfgCptInternet As System.Windows.Forms.Label
    Friend WithEvents Label_Login As System.Windows.Forms.Label
    Friend WithEvents TextBox_Login As System.Windows.Forms.TextBox
    Friend WithEvents Label_Pwd As System.Windows.Forms.Label
    Friend WithEvents TextBox_Pwd As System.Windows.Forms.TextBox
    Friend WithEvents Button_Enregistrer As System.Windows.Forms.Button
    Friend WithEvents Button_Annuler As System.Windows.Forms.Button
End Class
