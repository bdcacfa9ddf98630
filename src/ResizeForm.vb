''' <summary>
''' Dialog that resizes the main form's preview panel live: Load caps both spinners at the primary
''' screen's size, then seeds them from the panel before setting Initialized, so later spinner edits
''' go straight to MainForm.ResizePreview; OK or Abort then closes it with that result.
''' </summary>
Public Class ResizeForm

	' Used to block resize before everything is loaded.
	Dim Initialized As Boolean

	Private Sub ResizeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Get the size of the primary screen.
		NumericWidth.Maximum = Screen.PrimaryScreen.Bounds.Width
		NumericHeight.Maximum = Screen.PrimaryScreen.Bounds.Height

		' Show current preview size.
		NumericWidth.Value = MainForm.PanelPreview.Width
		NumericHeight.Value = MainForm.PanelPreview.Height

		' Enable resizing.
		Initialized = True
	End Sub

	Private Sub ResizeForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
		Dim BorderPen As New Pen(Color.FromKnownColor(KnownColor.ControlDark))

		' Draws a one-pixel separator across the full form width, just above the button panel.
		e.Graphics.DrawLine(BorderPen, 0, PanelButtons.Location.Y - 1, Width, PanelButtons.Location.Y - 1)

		BorderPen.Dispose()
	End Sub

	Private Sub NumericSize_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericWidth.ValueChanged, NumericHeight.ValueChanged
		' Setting Value during Load raises ValueChanged.
		If Not Initialized Then Exit Sub
		' Both spinners share this handler and always send the full pair, e.g. width changed to
		' 800 with height 600 calls ResizePreview(800, 600).
		MainForm.ResizePreview(NumericWidth.Value, NumericHeight.Value)
	End Sub

	Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
		' Setting DialogResult on a modally shown form closes it and returns this value to the
		' caller.
		DialogResult = Windows.Forms.DialogResult.OK
	End Sub

	Private Sub ButtonAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbort.Click
		DialogResult = Windows.Forms.DialogResult.Abort
	End Sub
End Class
