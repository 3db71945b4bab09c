' The picture show: a click on p1 brings the next member in, and the timers slide it to the centre.
Public Class SlideTests

    ' Raises a control's or timer's event as Windows Forms does, through its protected On... method.
    Private Shared Sub Raise(ByVal target As Object, ByVal onEvent As String)
        ' GetMethod with Instance and NonPublic finds the protected OnClick or OnTick, and calling
        ' it with EventArgs.Empty runs every handler wired with Handles, just as a real click or
        ' tick would.
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The order matches the side numbers sen picks, so index side - 1 gives the timer that side
    ''' enables.
    ''' </summary>
    Private Shared Function Timers(ByVal form As Global.AKB48scroll2.AKB48scroll2) As Timer()
        Return New Timer() {form.Timer1, form.Timer2, form.Timer3, form.Timer4}
    End Function

    <Fact>
    Public Sub ClickShowsAMemberComingInFromOneSide()
        Using form = WindowTests.StartForm()
            Raise(form.p1, "OnClick")
            ' Single throws unless exactly one of the 67 a-controls holds the very same image
            ' object that sen copied into p1.
            Dim n As Integer = Enumerable.Range(1, 67).Single(Function(i) form.Controls("a" & i).BackgroundImage Is form.p1.BackgroundImage)
            Assert.Equal(form.Controls("c" & n).Text, form.ca.Text)
            ' ToArgb compares only the colour value, whatever else each Color carries.
            Assert.Equal(Color.FromArgb(CInt(form.rn.Text), CInt(form.gn.Text), CInt(form.bn.Text)).ToArgb(), form.BackColor.ToArgb())
            Dim side As Integer = CInt(form.hoko.Text)
            Assert.True(Timers(form)(side - 1).Enabled)
            Dim p As Rectangle = form.p1.Bounds
            Select Case side
                ' Side 1 sets Left to minus the width, so the right edge sits at 0.
                Case 1 : Assert.Equal(0, p.Right)
                Case 2 : Assert.Equal(form.Width, p.Left)
                Case 3 : Assert.Equal(0, p.Bottom)
                Case 4 : Assert.Equal(form.Height, p.Top)
            End Select
        End Using
    End Sub

    <Fact>
    Public Sub EachSideSlidesToTheCentreAndStops()
        Using form = WindowTests.StartForm()
            Dim centre As New Point(form.Width / 2 - form.p1.Width / 2, form.Height / 2 - form.p1.Height / 2)
            For side As Integer = 1 To 4
                Dim clicks As Integer = 0
                Do
                    Raise(form.p1, "OnClick")
                    clicks += 1
                Loop Until form.hoko.Text = side.ToString() OrElse clicks = 1000
                Dim t As Timer = Timers(form)(side - 1)
                Dim ticks As Integer = 0
                While t.Enabled AndAlso ticks < 1000
                    Raise(t, "OnTick")
                    ticks += 1
                End While
                Assert.False(t.Enabled)
                ' More than one tick shows the picture moved in 10-pixel steps rather than
                ' jumping.
                Assert.True(ticks > 1)
                Assert.Equal(centre, form.p1.Location)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClickDuringASlideLeavesOnlyTheNewSlideRunning()
        Using form = WindowTests.StartForm()
            For i As Integer = 1 To 40
                Raise(form.p1, "OnClick")
                Dim sliding As Timer = Timers(form)(CInt(form.hoko.Text) - 1)
                Raise(sliding, "OnTick")
                ' p1_Click turns off all four timers before sen enables one. One step from
                ' off-screen does not reach the centre, so only that timer should still run.
                Assert.Equal(New Timer() {sliding}, Timers(form).Where(Function(x) x.Enabled).ToArray())
            Next
        End Using
    End Sub
End Class
