Imports System.Reflection
Imports Clock
Imports Xunit

' Each test opens Form1 as the program does (Show runs Load, which starts the worker)
' and reads the pitch the worker beeps with from the form's private field.
Public Class Form1Tests

    ''' <summary>
    ''' Tests drive Form1 the way a user would: Show runs Load, then button clicks step the
    ''' displayed value by 100 within 2220 to 2500. Each test checks the text box and the private
    ''' beep pitch. The expected pitches equal the displayed value divided by 60 and rounded: 2320
    ''' gives 38.67, so 39.
    ''' </summary>
    Private Shared Function Pitch(form As Form1) As Integer
        ' The field is looked up by name, so renaming it makes GetField return Nothing and
        ' GetValue throw.
        Return CInt(GetType(Form1).GetField("frequency", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    <Fact>
    Public Sub StartShows2220AndBeepsAt37Hz()
        Using form As New Form1()
            form.Show()
            Assert.Equal("Frequency", form.Text)
            Assert.Equal("2220", form.ClockTextBox.Text)
            Assert.Equal(37, Pitch(form))
            ' Waiting half a second shows the worker Load started is still running, not finished.
            Threading.Thread.Sleep(500)
            Assert.True(form.MainBackgroundWorker.IsBusy)
        End Using
    End Sub

    <Fact>
    Public Sub UpAddsHundredRoundsPitchAndHoldsAt2500()
        Using form As New Form1()
            form.Show()
            form.UpButton.PerformClick()
            Assert.Equal("2320", form.ClockTextBox.Text)
            Assert.Equal(39, Pitch(form))
            ' Three more clicks would pass 2620, but the value is held at 2500.
            For i = 1 To 3
                form.UpButton.PerformClick()
            Next
            Assert.Equal("2500", form.ClockTextBox.Text)
            Assert.Equal(42, Pitch(form))
        End Using
    End Sub

    <Fact>
    Public Sub DownTakesHundredOffAndHoldsAt2220()
        Using form As New Form1()
            form.Show()
            ' Three Up clicks from 2220 end at 2500, not 2520, so one Down gives 2400.
            For i = 1 To 3
                form.UpButton.PerformClick()
            Next
            form.DownButton.PerformClick()
            Assert.Equal("2400", form.ClockTextBox.Text)
            Assert.Equal(40, Pitch(form))
            ' These go 2300, then 2220 rather than 2200, then stay at 2220.
            For i = 1 To 3
                form.DownButton.PerformClick()
            Next
            Assert.Equal("2220", form.ClockTextBox.Text)
            Assert.Equal(37, Pitch(form))
        End Using
    End Sub
End Class
