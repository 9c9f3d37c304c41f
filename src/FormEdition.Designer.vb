<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEdition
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
        Me.Label_Type = New System.Windows.Forms.Label()
        Me.ComboBox_Type = New System.Windows.Forms.ComboBox()
        Me.Label_Coordonnees = New System.Windows.Forms.Label()
        Me.TextBox_X = New System.Windows.Forms.TextBox()
        Me.TextBox_Y = New System.Windows.Forms.TextBox()
        Me.CheckBox_Verrou = New System.Windows.Forms.CheckBox()
        Me.Label_Francais = New System.Windows.Forms.Label()
        Me.Label_TitreFr = New System.Windows.Forms.Label()
        Me.TextBox_TitreFr = New System.Windows.Forms.TextBox()
        Me.Label_CommentairesFr = New System.Windows.Forms.Label()
        Me.TextBox_CommentairesFr = New System.Windows.Forms.TextBox()
        Me.Label_Anglais = New System.Windows.Forms.Label()
        Me.Label_TitreEng = New System.Windows.Forms.Label()
        Me.TextBox_TitreEng = New System.Windows.Forms.TextBox()
        Me.Label_CommentairesEng = New System.Windows.Forms.Label()
        Me.TextBox_CommentairesEng = New System.Windows.Forms.TextBox()
        Me.Button_Valider = New System.Windows.Forms.Button()
        Me.Button_Annuler = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Type
        '
        Me.Label_Type.Location = New System.Drawing.Point(12, 15)
        Me.Label_Type.Name = "Label_Type"
        Me.Label_Type.Size = New System.Drawing.Size(110, 20)
        '
        'ComboBox_Type
        '
        Me.ComboBox_Type.Location = New System.Drawing.Point(130, 12)
        Me.ComboBox_Type.Name = "ComboBox_Type"
        Me.ComboBox_Type.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label_Coordonnees
        '
        Me.Label_Coordonnees.Location = New System.Drawing.Point(12, 45)
        Me.Label_Coordonnees.Name = "Label_Coordonnees"
        Me.Label_Coordonnees.Size = New System.Drawing.Size(110, 20)
        '
        'TextBox_X
        '
        Me.TextBox_X.Location = New System.Drawing.Point(130, 42)
        Me.TextBox_X.Name = "TextBox_X"
        Me.TextBox_X.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox_Y
        '
        Me.TextBox_Y.Location = New System.Drawing.Point(260, 42)
        Me.TextBox_Y.Name = "TextBox_Y"
        Me.TextBox_Y.Size = New System.Drawing.Size(120, 20)
        '
        'CheckBox_Verrou
        '
        Me.CheckBox_Verrou.Location = New System.Drawing.Point(130, 70)
        Me.CheckBox_Verrou.Name = "CheckBox_Verrou"
        Me.CheckBox_Verrou.Size = New System.Drawing.Size(250, 20)
        '
        'Label_Francais
        '
        Me.Label_Francais.Location = New System.Drawing.Point(12, 100)
        Me.Label_Francais.Name = "Label_Francais"
        Me.Label_Francais.Size = New System.Drawing.Size(110, 20)
        Me.Label_Francais.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label_TitreFr
        '
        Me.Label_TitreFr.Location = New System.Drawing.Point(12, 122)
        Me.Label_TitreFr.Name = "Label_TitreFr"
        Me.Label_TitreFr.Size = New System.Drawing.Size(110, 20)
        '
        'TextBox_TitreFr
        '
        Me.TextBox_TitreFr.Location = New System.Drawing.Point(130, 120)
        Me.TextBox_TitreFr.Name = "TextBox_TitreFr"
        Me.TextBox_TitreFr.Size = New System.Drawing.Size(250, 20)
        '
        'Label_CommentairesFr
        '
        Me.Label_CommentairesFr.Location = New System.Drawing.Point(12, 148)
        Me.Label_CommentairesFr.Name = "Label_CommentairesFr"
        Me.Label_CommentairesFr.Size = New System.Drawing.Size(110, 20)
        '
        'TextBox_CommentairesFr
        '
        Me.TextBox_CommentairesFr.Location = New System.Drawing.Point(130, 146)
        Me.TextBox_CommentairesFr.Name = "TextBox_CommentairesFr"
        Me.TextBox_CommentairesFr.Size = New System.Drawing.Size(250, 50)
        Me.TextBox_CommentairesFr.Multiline = True
        '
        'Label_Anglais
        '
        Me.Label_Anglais.Location = New System.Drawing.Point(12, 206)
        Me.Label_Anglais.Name = "Label_Anglais"
        Me.Label_Anglais.Size = New System.Drawing.Size(110, 20)
        Me.Label_Anglais.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'Label_TitreEng
        '
        Me.Label_TitreEng.Location = New System.Drawing.Point(12, 228)
        Me.Label_TitreEng.Name = "Label_TitreEng"
        Me.Label_TitreEng.Size = New System.Drawing.Size(110, 20)
        '
        'TextBox_TitreEng
        '
        Me.TextBox_TitreEng.Location = New System.Drawing.Point(130, 226)
        Me.TextBox_TitreEng.Name = "TextBox_TitreEng"
        Me.TextBox_TitreEng.Size = New System.Drawing.Size(250, 20)
        '
        'Label_CommentairesEng
        '
        Me.Label_CommentairesEng.Location = New System.Drawing.Point(12, 254)
        Me.Label_CommentairesEng.Name = "Label_CommentairesEng"
        Me.Label_CommentairesEng.Size = New System.Drawing.Size(110, 20)
        '
        'TextBox_CommentairesEng
        '
        Me.TextBox_CommentairesEng.Location = New System.Drawing.Point(130, 252)
        Me.TextBox_CommentairesEng.Name = "TextBox_CommentairesEng"
        Me.TextBox_CommentairesEng.Size = New System.Drawing.Size(250, 50)
        Me.TextBox_CommentairesEng.Multiline = True
        '
        'Button_Valider
        '
        Me.Button_Valider.Location = New System.Drawing.Point(130, 315)
        Me.Button_Valider.Name = "Button_Valider"
        Me.Button_Valider.Size = New System.Drawing.Size(120, 25)
        Me.Button_Valider.DialogResult = System.Windows.Forms.DialogResult.OK
        '
        'Button_Annuler
        '
        Me.Button_Annuler.Location = New System.Drawing.Point(260, 315)
        Me.Button_Annuler.Name = "Button_Annuler"
        Me.Button_Annuler.Size = New System.Drawing.Size(120, 25)
        Me.Button_Annuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'FormEdition
        '
        Me.AcceptButton = Me.Button_Valider
        Me.CancelButton = Me.Button_Annuler
        Me.ClientSize = New System.Drawing.Size(394, 352)
        Me.Controls.Add(Me.Label_Type)
        Me.Controls.Add(Me.ComboBox_Type)
        Me.Controls.Add(Me.Label_Coordonnees)
        Me.Controls.Add(Me.TextBox_X)
        Me.Controls.Add(Me.TextBox_Y)
        Me.Controls.Add(Me.CheckBox_Verrou)
        Me.Controls.Add(Me.Label_Francais)
        Me.Controls.Add(Me.Label_TitreFr)
        Me.Controls.Add(Me.TextBox_TitreFr)
        Me.Controls.Add(Me.Label_CommentairesFr)
        Me.Controls.Add(Me.TextBox_CommentairesFr)
        Me.Controls.Add(Me.Label_Anglais)
        Me.Controls.Add(Me.Label_TitreEng)
        Me.Controls.Add(Me.TextBox_TitreEng)
        Me.Controls.Add(Me.Label_CommentairesEng)
        Me.Controls.Add(Me.TextBox_CommentairesEng)
        Me.Controls.Add(Me.Button_Valider)
        Me.Controls.Add(Me.Button_Annuler)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEdition"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Type As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Coordonnees As System.Windows.Forms.Label
    Friend WithEvents TextBox_X As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Y As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Verrou As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Francais As System.Windows.Forms.Label
    Friend WithEvents Label_TitreFr As System.Windows.Forms.Label
    Friend WithEvents TextBox_TitreFr As System.Windows.Forms.TextBox
    Friend WithEvents Label_CommentairesFr As System.Windows.Forms.Label
    Friend WithEvents TextBox_CommentairesFr As System.Windows.Forms.TextBox
    Friend WithEvents Label_Anglais As System.Windows.Forms.Label
    Friend WithEvents Label_TitreEng As System.Windows.Forms.Label
    Friend WithEvents TextBox_TitreEng As System.Windows.Forms.TextBox
    Friend WithEvents Label_CommentairesEng As System.Windows.Forms.Label
    Friend WithEvents TextBox_CommentairesEng As System.Windows.Forms.TextBox
    Friend WithEvents Button_Valider As System.Windows.Forms.Button
    Friend WithEvents Button_Annuler As System.Windows.Forms.Button
End Class
