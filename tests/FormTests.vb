''' <summary>
''' Tests the epoch conversion form through its controls, with no direct calls into conversion code.
''' Each test builds and shows a new form, sets inputs, clicks the button or switches the radio
''' buttons, then checks the label and result text boxes. The collection attribute groups these
''' tests so xUnit runs them one after another, not in parallel with each other.
''' </summary>
<Collection("Forms")>
Public Class FormTests

    ''' <summary>
    ''' Show raises the form's Load event, and the tests rely on the values Load sets for Label4 and
    ''' the result box.
    ''' </summary>
    Private Shared Function ShownForm() As frm_btEpochTimeConversion
        Dim frm As New frm_btEpochTimeConversion()
        frm.Show()
        Return frm
    End Function

    ' PictureBox1's mouse and click events, raised as Windows Forms raises them.
    Private Shared Sub Raise(ByVal ctl As Control, ByVal sMethod As String)
        ' The On* methods of Control are protected, so reflection with NonPublic and Instance is
        ' needed; invoking one runs the attached handlers as real mouse input would.
        GetType(Control).GetMethod(sMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub LoadConvertsTheCurrentDate()
        Using frm = ShownForm()
            Assert.True(frm.RadioButton1.Checked)
            Assert.StartsWith("Use date format: ", frm.Label4.Text)
            ' Load ran before this reading, so the shown value may be up to a minute older but
            ' never newer.
            Dim lNow As Long = DateDiff("s", "01.01.1970 00:00:00", Now)
            Dim lShown As Long = CLng(frm.txtTimeInSeconds.Text.Replace("The epoch value is: ", "").Replace(" [seconds]", ""))
            Assert.InRange(lShown, lNow - 60, lNow)
        End Using
    End Sub

    <Fact>
    Public Sub HumanDateToTimestamp()
        Using frm = ShownForm()
            ' 14.11.2023 22:13:20 lies 1700000000 seconds after the epoch; with 7 milliseconds the
            ' millisecond value becomes 1700000000007.
            frm.DateTimePicker1.Value = New Date(2023, 11, 14, 22, 13, 20)
            frm.nudMilliSeconds.Value = 7
            frm.Button1.PerformClick()
            Assert.Equal("The epoch value is: 1700000000 [seconds]", frm.txtTimeInSeconds.Text)
            Assert.Equal("The epoch value is: 1700000000007 [milliseconds]", frm.txtTimeInMilliSeconds.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The 13-digit and 10-digit inputs map to the same second, while text that is not a number
    ''' leaves the millisecond box empty.
    ''' </summary>
    <Theory>
    <InlineData("1700000000007", "The date value is: 14.11.2023 22:13:20 [seconds]", "The date value is: 14.11.2023 22:13:20.007 [milliseconds]")>
    <InlineData("1700000000", "The date value is: 14.11.2023 22:13:20 [seconds]", "The date value is: 14.11.2023 22:13:20.000 [milliseconds]")>
    <InlineData("abc", "Not a valid epoch value: abc", "")>
    Public Sub TimestampToHumanDate(ByVal sTimestamp As String, ByVal sSeconds As String, ByVal sMilliSeconds As String)
        Using frm = ShownForm()
            ' Switching to epoch mode first makes the click convert TextBox1 instead of the date
            ' picker.
            frm.RadioButton2.Checked = True
            frm.TextBox1.Text = sTimestamp
            frm.Button1.PerformClick()
            Assert.Equal(sSeconds, frm.txtTimeInSeconds.Text)
            Assert.Equal(sMilliSeconds, frm.txtTimeInMilliSeconds.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingModeSwapsTheInput()
        Using frm = ShownForm()
            frm.RadioButton2.Checked = True
            Assert.False(frm.DateTimePicker1.Visible)
            Assert.StartsWith("Use epoch format: ", frm.Label4.Text)
            frm.RadioButton1.Checked = True
            Assert.True(frm.DateTimePicker1.Visible)
            Assert.StartsWith("Use date format: ", frm.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LogoShowsImageAndCredit()
        Using frm = ShownForm()
            ' Entering sets the image and leaving clears it, so both states are checked in order.
            Raise(frm.PictureBox1, "OnMouseEnter")
            Assert.NotNull(frm.PictureBox1.Image)
            Raise(frm.PictureBox1, "OnMouseLeave")
            Assert.Null(frm.PictureBox1.Image)
            Raise(frm.PictureBox1, "OnClick")
            Assert.Equal("Powered by Alex Sample", frm.Label4.Text)
        End Using
    End Sub
End Class
