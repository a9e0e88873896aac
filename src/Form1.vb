''' <summary>
''' Plays an endless tone whose pitch follows the value in ClockTextBox: loading starts a background
''' loop of one-second beeps, and the Up and Down buttons move the value by 100 within 2220 to 2500,
''' resetting the shared frequency field to the value divided by 60.
''' </summary>
Public Class Form1

#Region "variables"
    ''' <summary>
    ''' Written by the button handlers and read by the background loop.
    ''' </summary>
    Dim frequency As Integer = 33
#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClockTextBox.Text = 2220
        frequency = ClockTextBox.Text / 60
        ' initial value 37
        MainBackgroundWorker.RunWorkerAsync()
    End Sub

    Private Sub MainBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles MainBackgroundWorker.DoWork
        While (True)
            ' frequency is read again on each pass, so a new pitch starts with the next one-second beep.
            Console.Beep(frequency, 1000)
        End While
    End Sub


    Private Sub DownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownButton.Click
        Dim intTemp As Integer
        intTemp = ClockTextBox.Text
        intTemp = intTemp - 100
        If intTemp < 2220 Then intTemp = 2220

        ClockTextBox.Text = intTemp
        ' For example, 2320 / 60 ≈ 38.67, which rounds to 39 when stored as Integer; the 2220
        ' floor gives 37, the lowest pitch Console.Beep accepts.
        frequency = intTemp / 60

    End Sub

    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click
        Dim intTemp As Integer
        intTemp = ClockTextBox.Text
        intTemp = intTemp + 100
        ' The 2500 ceiling caps frequency at 42.
        If intTemp > 2500 Then intTemp = 2500

        ClockTextBox.Text = intTemp
        frequency = intTemp / 60


    End Sub
End Class
