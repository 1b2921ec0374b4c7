' Prints a snapshot of a form. PrintForm renders the form into a bitmap stored in Pic, runs the
' page setup and print dialogs, and then calls Print. Print raises PrintPage, which reads the
' module-level Pic, oWidth and oHeight. Those fields must therefore be set before printing starts.
Option Strict On

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing


Module FormPrinter

	Private WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Public PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
	Public PrintDialog1 As System.Windows.Forms.PrintDialog
	Public oWidth As Long
	Public oHeight As Long
	Public Pic As PictureBox
	''' <summary>
	''' Width and Height set the size the snapshot is stretched to on paper, not the size captured.
	''' </summary>
	Public Sub PrintForm(TheForm As Form, Optional ByVal Width As Long = 100, Optional ByVal Height As Long = 100)
		oWidth = Width
		oHeight = Height
		PageSetupDialog1 = New PageSetupDialog()
		PrintDocument1 = New PrintDocument()
		PrintDialog1 = New PrintDialog()

		Pic = New PictureBox()

		' The given form draws itself into a bitmap of its own size, whichever window is active,
		' and the clipboard is left alone.
		Pic.Image = New Bitmap(TheForm.Width, TheForm.Height)
		TheForm.DrawToBitmap(DirectCast(Pic.Image, Bitmap), New Rectangle(0, 0, TheForm.Width, TheForm.Height))

		' The dialog edits the document's own default settings, so the margins chosen here are the
		' ones PrintPage reads.
		PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
		PageSetupDialog1.AllowOrientation = True

		Try
			If PageSetupDialog1.ShowDialog() = DialogResult.OK Then
				PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
			Else
				Exit Sub
			End If

		Catch ioe As System.Drawing.Printing.InvalidPrinterException
			MsgBox("There are no printers installed")
			Exit Sub
		Catch et As Exception
			MsgBox(et.Message)
			Exit Sub
		End Try


		PrintDialog1.Document = PrintDocument1

		' Only Cancel stops here; any other result goes on to print.
		If PrintDialog1.ShowDialog() = DialogResult.Cancel Then
			Exit Sub
		End If

		Try
			' print method has exceptions 
			PrintDocument1.Print()
		Catch ex As Exception
			MessageBox.Show(ex.ToString(), "Print Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim pr As System.Drawing.RectangleF
		pr.Width = oWidth
		pr.Height = oHeight
		' With the default 100 by 100 size and 100-unit left and top margins, the image fills
		' (100,100,100,100) whatever the form's aspect ratio.
		pr.X = PrintDocument1.DefaultPageSettings.Margins.Left
		pr.Y = PrintDocument1.DefaultPageSettings.Margins.Top

		e.Graphics.DrawImage(Pic.Image, pr)
		' Every snapshot fits on exactly one page.
		e.HasMorePages = False
	End Sub

End Module
