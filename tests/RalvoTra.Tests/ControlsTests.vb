Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>The four prompt-driven controls that no page places yet, on a form of their own.</summary>
Public Class ControlsTests

    ''' <summary>
    ''' Control.OnClick is protected, so reflection raises Click on an inner control the way a click
    ''' would; the composite control must then pass it on as its own event.
    ''' </summary>
    Private Shared Sub UserClicks(inner As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(inner, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ControlsShowPromptsAndRaiseTheirEventsOnAForm()
        GetPromptsFromFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "English.lng"))
        Using form As New Form
            Dim menuButton As New RenrirenMenuButton, check As New RenrirenCheckBox
            Dim radio As New RenrirenRadioButton, combo As New RenrirenComboBox
            Dim raised As New List(Of String)
            menuButton.InitPrompt("Calibrate")
            check.Text = GetAPrompt("InhibitOutput")
            radio.Text = GetAPrompt("StopOnFirst")
            combo.Add(GetAPrompt("English"))
            combo.Add(GetAPrompt("German"))
            combo.SelectedIndex = 0
            ' SetOriginal(0) records index 0 as the starting selection, so IsChanged stays False
            ' until the selection moves away from it.
            combo.SetOriginal(0)
            AddHandler menuButton.Click, Sub(s, e) raised.Add("menu " & DirectCast(s, RenrirenMenuButton).Text)
            AddHandler check.CheckedChanged, Sub(s, e) raised.Add("check " & check.Checked)
            AddHandler radio.CheckedChanged, Sub(s, e) raised.Add("radio " & radio.Checked)
            AddHandler combo.SelectedIndexChanged, Sub(s, e) raised.Add("combo " & combo.Text)
            menuButton.Top = 0 : check.Top = 60 : radio.Top = 90 : combo.Top = 120
            form.Controls.AddRange({menuButton, check, radio, combo})
            form.Show()
            Application.DoEvents()
            ' InitPrompt takes the prompt key, and the key's English text becomes the button text.
            Assert.Equal("Calibrate", menuButton.Text)
            Assert.Equal("Inhibit the output", check.Text)
            Assert.Equal("Stop at the first instrument found", radio.Text)
            Assert.Equal("English", combo.Text)
            Assert.False(combo.IsChanged)

            ' The click reaches only the inner label; the handler's sender must still be the outer
            ' button, because the handler casts it to RenrirenMenuButton.
            UserClicks(menuButton.lblButton)
            UserClicks(check.chkBox)
            radio.radButton.PerformClick()
            ' Each inner change has to come out as the outer control's event, in the order that
            ' raised records them.
            combo.cmbBox.SelectedIndex = 1
            Assert.Equal({"menu Calibrate", "check True", "radio True", "combo German"}, raised)
            Assert.True(combo.IsChanged)
        End Using
    End Sub

    <Fact>
    Public Sub GlassButtonTakesATooltipAndShadesItsLowerHalfDarkerDownwards()
        GetPromptsFromFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources", "English.lng"))
        Using form As New Form, button As New Renriren.Button With {.Style = Renriren.Button.StyleType.BlueDialogButton, .Width = 100}
            button.InitPrompt("Calibrate", "PleaseNote")
            form.Controls.Add(button)
            form.Show()
            Application.DoEvents()
            Assert.Equal("Calibrate", button.Text)
            Using image As New Bitmap(button.Width, button.Height)
                button.DrawToBitmap(image, New Rectangle(Point.Empty, button.Size))
                ' Compares the red channel at x = 4 just below the middle with a row near the
                ' bottom; for a height of 30 that is row 16 against row 27, and the upper row must
                ' be lighter.
                Assert.True(image.GetPixel(4, button.Height \ 2 + 1).R > image.GetPixel(4, button.Height - 3).R)
            End Using
        End Using
    End Sub

End Class
