' The window's jobs, through IoFormControl as the program starts it. Windows Forms needs a display:
' run under Xvfb (see the README).
Public Class IoFormControlTests
    ' Shows the form as the program does and lets its message loop run for a while.
    Private Shared Function ShowForm() As IoFormControl
        Dim form As New IoFormControl
        form.Show()
        Pump(300)
        Return form
    End Function

    Private Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub WindowOpensWithItsControlsReachableByChannel()
        Using form As IoFormControl = ShowForm()
            Assert.Equal("I/O测试", form.Text)
            Assert.True(form.Visible)
            Assert.Equal("第32位", form.CB_OutNo(31).Text)
            Assert.Same(form.FrameOutPut, form.S_OutputNo(31).Parent)
            Assert.Same(form.FrameInput, form.S_InputNo(0).Parent)
            Assert.Equal("第1位", form.Label2(0).Text)
        End Using
    End Sub
End Class
