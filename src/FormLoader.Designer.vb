<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLoader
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
        Me.Label_Chargement = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_Chargement
        '
        Me.Label_Chargement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Chargement.Name = "Label_Chargement"
        Me.Label_Chargement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormLoader
        '
        Me.ClientSize = New System.Drawing.Size(240, 60)
        Me.Controls.Add(Me.Label_Chargement)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormLoader"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Chargement As System.Windows.Forms.Label
End Class
