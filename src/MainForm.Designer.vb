<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.ButtonPreviewSize = New System.Windows.Forms.ToolStripButton()
        Me.PanelPreview = New System.Windows.Forms.Panel()
        Me.ToolStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripMain
        '
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonPreviewSize})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Size = New System.Drawing.Size(800, 25)
        Me.ToolStripMain.TabIndex = 0
        '
        'ButtonPreviewSize
        '
        Me.ButtonPreviewSize.Image = Global.Logon_Editor.My.Resources.Resources.previewsize
        Me.ButtonPreviewSize.Name = "ButtonPreviewSize"
        Me.ButtonPreviewSize.Size = New System.Drawing.Size(130, 22)
        Me.ButtonPreviewSize.Text = "Custom Preview Size"
        '
        'PanelPreview
        '
        Me.PanelPreview.Location = New System.Drawing.Point(0, 25)
        Me.PanelPreview.Name = "PanelPreview"
        Me.PanelPreview.Size = New System.Drawing.Size(800, 600)
        Me.PanelPreview.TabIndex = 1
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 625)
        Me.Controls.Add(Me.PanelPreview)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Name = "MainForm"
        Me.Text = "Logon Editor"
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonPreviewSize As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelPreview As System.Windows.Forms.Panel
End Class
