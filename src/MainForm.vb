Public Class MainForm

	Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Draw the tool strip in the custom colour table's gradient.
		ToolStripMain.Renderer = New ToolStripProfessionalRenderer(New CustomProfessionalColors)
	End Sub

	' Moves red, green and blue the given fraction of the way to 255; alpha stays.
	' Shared, as CustomProfessionalColors calls it from its field initialisers.
	Public Shared Function Lighten(ByVal BaseColor As Color, ByVal Amount As Double) As Color
		Return Color.FromArgb(BaseColor.A, BaseColor.R + (255 - BaseColor.R) * Amount, BaseColor.G + (255 - BaseColor.G) * Amount, BaseColor.B + (255 - BaseColor.B) * Amount)
	End Function

	Public Sub ResizePreview(ByVal PreviewWidth As Integer, ByVal PreviewHeight As Integer)
		' The window grows or shrinks with the preview, so the preview is shown whole.
		ClientSize += New Size(PreviewWidth, PreviewHeight) - PanelPreview.Size
		PanelPreview.Size = New Size(PreviewWidth, PreviewHeight)
	End Sub

	Private Sub ButtonPreviewSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPreviewSize.Click
		' Note the preview size, so anything but OK can bring it back.
		Dim OldSize As Size = PanelPreview.Size
		Using Dialog As New ResizeForm
			If Dialog.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then ResizePreview(OldSize.Width, OldSize.Height)
		End Using
	End Sub
End Class
