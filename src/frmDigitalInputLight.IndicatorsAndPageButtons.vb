' Shows sixteen on/off indicator pictures and handles a group of page-selection buttons on the
' digital input form. SetBasicLabel turns a named indicator and a text value into one of two
' bitmaps on the matching picture box. A click on any page button first resets every control in
' panlButton to silver and then colours the clicked button green. It then runs a fixed sequence:
' blank the point labels, clear the indicators, select the page named by the button's caption,
' then clear and refresh the text boxes.
Imports System.Timers
Imports MfgControl.AdvancedHMI.Drivers
Imports App.Images


Partial Public Class frmDigitalInputLight
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Which must be exactly "BasicLabel1" through "BasicLabel16" to choose PictureBox1 through
	''' PictureBox16. Any other name matches no case, so nothing changes. Only a _Text of exactly
	''' "1" shows BitmapResource07; every other value, including "0" or an empty string, shows
	''' BitmapResource06. For example, ("BasicLabel3", "1") puts BitmapResource07 on PictureBox3.
	''' </summary>
	Public Sub SetBasicLabel(Which As String, _Text As String)
		Select Case Which
			Case "BasicLabel1"
				If _Text = "1" Then
					Me.PictureBox1.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox1.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel2"
				If _Text = "1" Then
					Me.PictureBox2.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox2.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel3"
				If _Text = "1" Then
					Me.PictureBox3.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox3.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel4"
				If _Text = "1" Then
					Me.PictureBox4.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox4.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel5"
				If _Text = "1" Then
					Me.PictureBox5.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox5.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel6"
				If _Text = "1" Then
					Me.PictureBox6.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox6.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel7"
				If _Text = "1" Then
					Me.PictureBox7.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox7.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel8"
				If _Text = "1" Then
					Me.PictureBox8.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox8.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel9"
				If _Text = "1" Then
					Me.PictureBox9.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox9.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel10"
				If _Text = "1" Then
					Me.PictureBox10.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox10.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel11"
				If _Text = "1" Then
					Me.PictureBox11.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox11.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel12"
				If _Text = "1" Then
					Me.PictureBox12.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox12.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel13"
				If _Text = "1" Then
					Me.PictureBox13.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox13.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel14"
				If _Text = "1" Then
					Me.PictureBox14.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox14.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel15"
				If _Text = "1" Then
					Me.PictureBox15.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox15.Image = ImageResources.BitmapResource06()
				End If
			Case "BasicLabel16"
				If _Text = "1" Then
					Me.PictureBox16.Image = ImageResources.BitmapResource07()
				Else
					Me.PictureBox16.Image = ImageResources.BitmapResource06()
				End If
		End Select
	End Sub
	''' <summary>
	''' One handler serves every page button, so each button's behaviour depends only on its
	''' caption.
	''' </summary>
	Private Sub Deflector_Click(sender As Object, e As EventArgs) Handles Button130.Click,
																	Button135.Click,
																	Button134.Click,
																	Button133.Click,
																	Button132.Click,
																	Button131.Click,
																	Button138.Click,
																	Button137.Click,
																	Button107.Click,
																	Button104.Click,
																	Button106.Click,
																	Button105.Click,
																	Button103.Click,
																	Button136.Click,
																	Button129.Click,
																	Button128.Click,
																	Button112.Click,
																	Button108.Click,
																	Button127.Click,
																	Button115.Click,
																	Button111.Click,
																	Button126.Click,
																	Button120.Click,
																	Button119.Click,
																	Button125.Click,
																	Button118.Click,
																	Button117.Click,
																	Button124.Click,
																	Button116.Click,
																	Button101.Click,
																	Button123.Click,
																	Button114.Click,
																	Button113.Click,
																	Button122.Click,
																	Button110.Click,
																	Button102.Click,
																	Button121.Click,
																	Button100.Click,
																	Button109.Click
		' Every control in panlButton is reset first, so after the loop only the clicked control
		' keeps the green highlight.
		For Each Button As Control In panlButton.Controls
			Button.BackColor = Color.Silver
		Next
		CType(sender, Control).BackColor = Color.Green

		' The caption of the clicked button is the only thing that tells SelectPage which page to
		' show.
		Dim B As Button = CType(sender, Button)
		' The clearing steps run before SelectPage, and ClearTextBox runs before UpdateTextBox, so
		' the page is selected on blanked displays and the text boxes are emptied before they are
		' refilled.
		Clear_Point()
		ClearIndicators()
		SelectPage(B.Text)
		ClearTextBox()
		UpdateTextBox()
	End Sub

	Private Sub Clear_Point()
		' The array is rebuilt on each call from the sixteen labels Label100 through Label115,
		' which are listed in order.
		Dim Labels() = {Label100, Label101, Label102, Label103, Label104, Label105, Label106, Label107, Label108, Label109, Label110, Label111, Label112, Label113, Label114, Label115}
		' Each label's text is set to an empty string, which blanks all sixteen on every call.
		For C = 0 To Labels.Length - 1 Step 1
			Labels(C).Text = ""
		Next
	End Sub
End Class
