''' <summary>
''' Converts between a date-time and a Unix epoch count in seconds and milliseconds. RadioButton1
''' picks date to epoch and RadioButton2 picks epoch to date. The radio handlers prefill TextBox1
''' with the current moment in the active format, and show the date picker and milliseconds spinner
''' only in date mode. Button1_Click converts through cls_DateConversion and fills both result
''' boxes. The load handler selects date mode and calls it once, so results show at start.
''' </summary>
Public Class frm_btEpochTimeConversion

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Changing Checked raises RadioButton1_CheckedChanged, which sets up the date-mode
        ' controls before the first conversion.
        RadioButton1.Checked = True
        TextBox1.Text = Format(Now, "dd.MM.yyyy HH:mm:ss")
        Button1_Click(sender, e)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Text = Format(Now, "dd.MM.yyyy HH:mm:ss")
        Label4.Text = "Use date format: " & TextBox1.Text
        DateTimePicker1.Text = Format(Now, "dd.MM.yyyy HH:mm:ss")
        DateTimePicker1.Visible = True
        nudMilliSeconds.Visible = True
        lblDotSep.Visible = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Whole seconds from the 1970 start to now, both given as strings in the same dd.MM.yyyy
        ' layout; one minute past that start yields 60.
        TextBox1.Text = DateDiff("s", "01.01.1970 00:00:00", Format(Now, "dd.MM.yyyy HH:mm:ss"))
        Label4.Text = "Use epoch format: " & TextBox1.Text
        DateTimePicker1.Visible = False
        nudMilliSeconds.Visible = False
        lblDotSep.Visible = False
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Label4.Text = "Powered by Alex Sample"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sMilliSeconds As String = String.Empty
        ' Undoes the bold red style that an invalid epoch input leaves on this box.
        txtTimeInSeconds.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular)
        txtTimeInSeconds.ForeColor = Color.Black
        If RadioButton1.Checked Then
            Dim objDateConversion As New cls_DateConversion()
            ' Pads the spinner value to three digits: 7 becomes "0007", then "007"; 123 stays
            ' "123".
            sMilliSeconds = "000" & nudMilliSeconds.Value.ToString
            sMilliSeconds = Strings.Right(sMilliSeconds, 3)
            txtTimeInSeconds.Text = "The epoch value is: " & objDateConversion.ToUnix(DateTimePicker1.Text) & " [seconds]"
            ' Appending three digits to the seconds text equals seconds times 1000 plus
            ' milliseconds, e.g. 1700000000 and 7 give 1700000000007.
            txtTimeInMilliSeconds.Text = "The epoch value is: " & objDateConversion.ToUnix(DateTimePicker1.Text) & sMilliSeconds & " [milliseconds]"
        Else
            Dim boolSuccess As Boolean = False
            Dim sValue As String = TextBox1.Text.Trim
            ' Trailing digits move one at a time from sValue to the front of sMilliSeconds until
            ' DateAdd accepts the rest as seconds. If sValue runs empty, the input is no number
            ' and the Catch says so.
            Do Until boolSuccess
                Try
                    ' Throws when the text is not a number or the sum leaves the Date range; the
                    ' date result is only a test, and sValue is reset to digits right after.
                    sValue = DateAdd("s", CDbl(sValue), "01.01.1970 00:00:00")
                    ' Cut as many characters as moved into sMilliSeconds, before it is padded.
                    sValue = Strings.Left(TextBox1.Text.Trim, TextBox1.Text.Trim.Length - sMilliSeconds.Length)
                    sMilliSeconds &= "000"
                    sMilliSeconds = Strings.Left(sMilliSeconds, 3) 'Only 3 digits for milliseconds!!!
                    boolSuccess = True
                Catch ex As Exception
                    ' Empty only after every character has moved out without DateAdd ever
                    ' accepting the rest.
                    If sValue.Length = 0 Then
                        txtTimeInSeconds.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold)
                        txtTimeInSeconds.ForeColor = Color.Red
                        txtTimeInSeconds.Text = "Not a valid epoch value: " & TextBox1.Text.Trim
                        txtTimeInMilliSeconds.Text = String.Empty
                        Exit Sub
                    End If
                    ' Example: "12345678901234" exceeds the Date range, so "4" then "3" move over;
                    ' "123456789012" is accepted, and the milliseconds become "34000", cut to
                    ' "340".
                    sMilliSeconds = Strings.Right(sValue, 1) & sMilliSeconds
                    sValue = Strings.Left(sValue, sValue.Length - 1)
                    boolSuccess = False
                End Try
            Loop
            Dim objDateConversion As New cls_DateConversion
            ' sValue now holds only the seconds digits; the milliseconds follow after a dot in the
            ' second box.
            txtTimeInSeconds.Text = "The date value is: " & objDateConversion.FromUnix(sValue, False) & " [seconds]"
            txtTimeInMilliSeconds.Text = "The date value is: " & objDateConversion.FromUnix(sValue, False) & "." & sMilliSeconds & " [milliseconds]"
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        ' Shows the resource image while the pointer is over the picture; leaving clears it.
        PictureBox1.Image = My.Resources.pi
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = Nothing
    End Sub
End Class
