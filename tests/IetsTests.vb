''' <summary>
''' Drives the Iets form through its real controls. A subclass of the generated application start
''' builds the main form. A helper raises the slider's scroll through reflection. A shared routine
''' checks that each checkbox runs its own timer to fill its progress bar. Both checkbox tests run
''' that routine with the slider at 10, so they rely on the slider setting both timer intervals,
''' which another test checks at both ends.
''' </summary>
Public Class IetsTests

    ' The start as the program runs it: My.Application creates its main form in OnCreateMainForm.
    Private Class Start
        Inherits iets.My.MyApplication

        Public Function CreateMainForm() As iets.Iets
            ' OnCreateMainForm is protected, so only a subclass can call it; it sets MainForm,
            ' which is then returned.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private Shared Sub Slide(form As iets.Iets, value As Integer)
        form.TrackBar1.Value = value
        ' Setting Value alone does not raise Scroll, so the protected OnScroll is invoked to run
        ' the form's scroll handler as a user drag would.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TrackBar1, {EventArgs.Empty})
    End Sub

    ' Ticks the box at full speed and lets the real timer run until it stops by itself.
    Private Shared Sub FillsWhileTicked(form As iets.Iets, box As CheckBox, bar As ProgressBar, timer As Timer)
        form.Show()
        Slide(form, 10)
        Dim ticks = 0
        ' Ticks are counted here too, so the test checks that the timer stopped after exactly 100
        ' ticks, not just that the bar is full.
        AddHandler timer.Tick, Sub() ticks += 1
        box.Checked = True
        Assert.True(timer.Enabled)
        Dim until = DateTime.Now.AddSeconds(20)
        ' DoEvents pumps messages so the timer can tick; the 20-second cap ends the loop if the
        ' timer never disables itself, and the asserts below then fail.
        While timer.Enabled AndAlso DateTime.Now < until
            Application.DoEvents()
        End While
        Assert.False(timer.Enabled)
        Assert.Equal({100, 100}, {ticks, bar.Value})
        Assert.True(form.Label2.Visible)
        box.Checked = False
        Assert.False(timer.Enabled)
        Assert.Equal(0, bar.Value)
    End Sub

    Private Shared Function Tree(items As ToolStripItemCollection) As String
        ' Joins names in order and wraps each item's drop-down in parentheses; an item A holding B
        ' gives A(B). Cast fails on any item that is not a ToolStripMenuItem.
        Return String.Join(" ", items.Cast(Of ToolStripMenuItem).Select(Function(item) item.Name & If(item.HasDropDownItems, "(" & Tree(item.DropDownItems) & ")", "")))
    End Function

    <Fact>
    Sub StartOpensIetsWithBackgroundAndNoticeHidden()
        Using form = New Start().CreateMainForm()
            form.Show()
            Assert.NotNull(form.BackgroundImage)
            Assert.False(form.Label2.Visible)
        End Using
    End Sub

    <Fact>
    Sub CheckBox1FillsProgressBar1()
        Using form As New iets.Iets()
            FillsWhileTicked(form, form.CheckBox1, form.ProgressBar1, form.Timer1)
        End Using
    End Sub

    <Fact>
    Sub CheckBox2FillsProgressBar2()
        Using form As New iets.Iets()
            FillsWhileTicked(form, form.CheckBox2, form.ProgressBar2, form.Timer2)
        End Using
    End Sub

    <Fact>
    Sub SliderSetsBothTimersSpeed()
        Using form As New iets.Iets()
            Slide(form, 0)
            ' Slider 0 gives the slowest interval, 101 ms, and slider 10 gives 1 ms, the speed
            ' FillsWhileTicked uses.
            Assert.Equal({101, 101}, {form.Timer1.Interval, form.Timer2.Interval})
            Slide(form, 10)
            Assert.Equal({1, 1}, {form.Timer1.Interval, form.Timer2.Interval})
        End Using
    End Sub

    <Fact>
    Sub Button2HidesNotice()
        Using form As New iets.Iets()
            form.Show()
            form.Label2.Show()
            form.Button2.PerformClick()
            Assert.False(form.Label2.Visible)
        End Using
    End Sub

    <Fact>
    Sub MenusHoldTheirItemsAndClick()
        Using form As New iets.Iets()
            Assert.Same(form.ContextMenuStrip1, form.ContextMenuStrip)
            Assert.Equal("IetsToolStripMenuItem IetsToolStripMenuItem1 IetsToolStripMenuItem2(IetsToolStripMenuItem3(IetsToolStripMenuItem4)) IetsToolStripMenuItem5(IetsToolStripMenuItem6)", Tree(form.ContextMenuStrip.Items))
            Assert.Same(form.MenuStrip1, form.MainMenuStrip)
            Assert.Equal("IetsToolStripMenuItem7(IetsToolStripMenuItem16) IetsToolStripMenuItem8(IetsToolStripMenuItem9 IetsToolStripMenuItem10(IetsToolStripMenuItem13(IetsToolStripMenuItem14 IetsToolStripMenuItem15(IetsToolStripMenuItem17))) IetsToolStripMenuItem11 IetsToolStripMenuItem12) IToolStripMenuItem", Tree(form.MainMenuStrip.Items))
            ' These clicks pass as long as their handlers throw nothing.
            form.IetsToolStripMenuItem.PerformClick()
            form.IetsToolStripMenuItem11.PerformClick()
        End Using
    End Sub

End Class
