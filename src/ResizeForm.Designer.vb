<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResizeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResizeForm))
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.LabelWidth = New System.Windows.Forms.Label()
        Me.NumericWidth = New System.Windows.Forms.NumericUpDown()
        Me.LabelHeight = New System.Windows.Forms.Label()
        Me.NumericHeight = New System.Windows.Forms.NumericUpDown()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonAbort = New System.Windows.Forms.Button()
        CType(Me.NumericWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Location = New System.Drawing.Point(13, 13)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(276, 30)
        Me.LabelHelp.TabIndex = 0
        Me.LabelHelp.Text = "Make sure the entered size fits on your screen," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or use f" & _
            "ullscreen mode to resize to your screen size."
        '
        'LabelWidth
        '
        Me.LabelWidth.AutoSize = True
        Me.LabelWidth.Location = New System.Drawing.Point(13, 55)
        Me.LabelWidth.Name = "LabelWidth"
        Me.LabelWidth.Size = New System.Drawing.Size(39, 15)
        Me.LabelWidth.TabIndex = 1
        Me.LabelWidth.Text = "Width"
        '
        'NumericWidth
        '
        Me.NumericWidth.Location = New System.Drawing.Point(58, 53)
        Me.NumericWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericWidth.Minimum = New Decimal(New Integer() {640, 0, 0, 0})
        Me.NumericWidth.Name = "NumericWidth"
        Me.NumericWidth.Size = New System.Drawing.Size(52, 23)
        Me.NumericWidth.TabIndex = 2
        Me.NumericWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericWidth.Value = New Decimal(New Integer() {640, 0, 0, 0})
        '
        'LabelHeight
        '
        Me.LabelHeight.AutoSize = True
        Me.LabelHeight.Location = New System.Drawing.Point(156, 55)
        Me.LabelHeight.Name = "LabelHeight"
        Me.LabelHeight.Size = New System.Drawing.Size(43, 15)
        Me.LabelHeight.TabIndex = 3
        Me.LabelHeight.Text = "Height"
        '
        'NumericHeight
        '
        Me.NumericHeight.Location = New System.Drawing.Point(205, 53)
        Me.NumericHeight.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericHeight.Minimum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.NumericHeight.Name = "NumericHeight"
        Me.NumericHeight.Size = New System.Drawing.Size(52, 23)
        Me.NumericHeight.TabIndex = 4
        Me.NumericHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericHeight.Value = New Decimal(New Integer() {480, 0, 0, 0})
        '
        'PanelButtons
        '
        Me.PanelButtons.BackColor = System.Drawing.SystemColors.Control
        Me.PanelButtons.Controls.Add(Me.ButtonOK)
        Me.PanelButtons.Controls.Add(Me.ButtonAbort)
        Me.PanelButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButtons.Location = New System.Drawing.Point(0, 86)
        Me.PanelButtons.Name = "PanelButtons"
        Me.PanelButtons.Size = New System.Drawing.Size(308, 41)
        Me.PanelButtons.TabIndex = 5
        '
        'ButtonOK
        '
        Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOK.Location = New System.Drawing.Point(140, 8)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonAbort
        '
        Me.ButtonAbort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAbort.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbort.Location = New System.Drawing.Point(221, 8)
        Me.ButtonAbort.Name = "ButtonAbort"
        Me.ButtonAbort.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAbort.TabIndex = 1
        Me.ButtonAbort.Text = "Abort"
        Me.ButtonAbort.UseVisualStyleBackColor = True
        '
        'ResizeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CancelButton = Me.ButtonAbort
        Me.ClientSize = New System.Drawing.Size(308, 127)
        Me.Controls.Add(Me.PanelButtons)
        Me.Controls.Add(Me.NumericHeight)
        Me.Controls.Add(Me.LabelHeight)
        Me.Controls.Add(Me.NumericWidth)
        Me.Controls.Add(Me.LabelWidth)
        Me.Controls.Add(Me.LabelHelp)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResizeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Custom Preview Resize"
        CType(Me.NumericWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents LabelWidth As System.Windows.Forms.Label
    Friend WithEvents NumericWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelHeight As System.Windows.Forms.Label
    Friend WithEvents NumericHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanelButtons As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonAbort As System.Windows.Forms.Button
End Class
