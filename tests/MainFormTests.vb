' Drives the program's own forms under Xvfb. The tests of one class run one at a time.
Public Class MainFormTests

	<Fact>
	Public Sub StartShowsMainWindowWithPreviewAndToolStripInTableColours()
		Dim Main As MainForm = Nothing
		Dim Strip As New Bitmap(800, 25)
		Dim App As New My.MyApplication
		AddHandler App.Startup, Sub()
				Main = My.Forms.MainForm
				AddHandler Main.Shown, Sub()
						Main.ToolStripMain.DrawToBitmap(Strip, New Rectangle(Point.Empty, Strip.Size))
						Main.Close()
					End Sub
			End Sub
		App.Run(New String() {})

		Assert.Equal("Logon Editor", Main.Text)
		Assert.Equal(New Size(800, 600), Main.PanelPreview.Size)
		Dim Renderer = Assert.IsType(Of ToolStripProfessionalRenderer)(Main.ToolStripMain.Renderer)
		Dim Colors = Assert.IsType(Of CustomProfessionalColors)(Renderer.ColorTable)
		' The strip's gradient runs from ColorLight at the top to ColorDark at the bottom.
		Assert.Equal(Colors.ColorLight.ToArgb, Strip.GetPixel(400, 0).ToArgb)
		Assert.Equal(Colors.ColorDark.ToArgb, Strip.GetPixel(400, Main.ToolStripMain.Height - 1).ToArgb)
	End Sub

	<Fact>
	Public Sub ColourTableShadesEachLightenTheNextDarkerOne()
		Dim Colors As New CustomProfessionalColors
		Assert.Equal(Color.FromKnownColor(KnownColor.GradientInactiveCaption).ToArgb, Colors.ColorDark.ToArgb)
		Assert.Equal(MainForm.Lighten(Colors.ColorDark, 0.05), Colors.ColorMid)
		Assert.Equal(MainForm.Lighten(Colors.ColorMid, 0.05), Colors.ColorLight)
		' Each channel moves the fraction of its way to 255; alpha stays.
		Assert.Equal(Color.FromArgb(128, 51, 131, 255), MainForm.Lighten(Color.FromArgb(128, 0, 100, 255), 0.2))
	End Sub

	<Fact>
	Public Sub ResizeDialogShowsPreviewSizeResizesItLiveAndKeepsItOnOK()
		Dim Main As MainForm = My.Forms.MainForm
		Main.Show()
		Try
			Dim Shown, Maxima, AfterWidth, AfterHeight, Growth As Size
			OpenResizeDialog(Main, Sub(Dialog)
					Shown = New Size(Dialog.NumericWidth.Value, Dialog.NumericHeight.Value)
					Maxima = New Size(Dialog.NumericWidth.Maximum, Dialog.NumericHeight.Maximum)
					Dim ClientBefore As Size = Main.ClientSize
					Dialog.NumericWidth.Value = 1024
					AfterWidth = Main.PanelPreview.Size
					Dialog.NumericHeight.Value = 700
					AfterHeight = Main.PanelPreview.Size
					Growth = Main.ClientSize - ClientBefore
					Dialog.ButtonOK.PerformClick()
				End Sub)

			Assert.Equal(New Size(800, 600), Shown)
			Assert.Equal(Screen.PrimaryScreen.Bounds.Size, Maxima)
			Assert.Equal(New Size(1024, 600), AfterWidth)
			Assert.Equal(New Size(1024, 700), AfterHeight)
			Assert.Equal(New Size(224, 100), Growth)
			Assert.Equal(New Size(1024, 700), Main.PanelPreview.Size)
		Finally
			Main.Close()
		End Try
	End Sub

	<Fact>
	Public Sub ResizeDialogAbortBringsBackThePreviewSize()
		Dim Main As MainForm = My.Forms.MainForm
		Main.Show()
		Try
			Dim ClientBefore As Size = Main.ClientSize
			Dim During As Size
			OpenResizeDialog(Main, Sub(Dialog)
					Dialog.NumericWidth.Value = 700
					Dialog.NumericHeight.Value = 500
					During = Main.PanelPreview.Size
					Dialog.ButtonAbort.PerformClick()
				End Sub)

			Assert.Equal(New Size(700, 500), During)
			Assert.Equal(New Size(800, 600), Main.PanelPreview.Size)
			Assert.Equal(ClientBefore, Main.ClientSize)
		Finally
			Main.Close()
		End Try
	End Sub

	' Clicks the main window's button, as a user does, and lets Drive work the modal dialog once it is open.
	Private Shared Sub OpenResizeDialog(ByVal Main As MainForm, ByVal Drive As Action(Of ResizeForm))
		Dim Failure As Exception = Nothing
		Dim Driver As New Timer With {.Interval = 100}
		AddHandler Driver.Tick, Sub()
				Driver.Stop()
				Dim Dialog As ResizeForm = Application.OpenForms.OfType(Of ResizeForm)().Single()
				Try
					Drive(Dialog)
				Catch ex As Exception
					' An exception here would stop in the dialog's message loop, so end the dialog and throw it after.
					Failure = ex
					Dialog.Close()
				End Try
			End Sub
		Driver.Start()
		Main.ButtonPreviewSize.PerformClick()
		Driver.Dispose()
		If Failure IsNot Nothing Then Throw Failure
	End Sub
End Class
