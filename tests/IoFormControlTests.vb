' The window's jobs, through IoFormControl as the program starts it, on the card stand-in
' (stubs/Enc7480.c). Windows Forms needs a display: run under Xvfb (see the README).
Public Class IoFormControlTests
    ' Shows the form as the program does, with the card's settings, and lets Timer1 tick.
    Private Shared Function ShowForm(ByVal cards As String, ByVal inputs As String) As IoFormControl
        Environment.SetEnvironmentVariable("ENC7480_CARDS", cards)
        Environment.SetEnvironmentVariable("ENC7480_IN", inputs)
        Dim form As New IoFormControl
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Runs the message loop for about 400 ms, handling queued messages every 10 ms so that timer
    ''' ticks and repaints happen; the tests wait this fixed time rather than for a signal.
    ''' </summary>
    Private Shared Sub Pump()
        Dim until As Date = Date.Now.AddMilliseconds(400)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Expects Shape2's color on each listed bit and Shape1's on every other lamp of 0 to 31; for
    ''' example, {0, 2, 31} expects three high lamps and 29 low ones. The lamps are indexed
    ''' late-bound, so any array with a Short default property fits.
    ''' </summary>
    Private Shared Sub AssertLevels(ByVal form As IoFormControl, ByVal lamps As Object, ByVal highBits As Integer())
        For i As Short = 0 To 31
            Dim expected As Color = If(Array.IndexOf(highBits, CInt(i)) >= 0, form.Shape2.BackColor, form.Shape1.BackColor)
            Assert.True(expected = lamps(i).BackColor, "lamp " & i)
        Next
    End Sub

    <Fact>
    Public Sub WindowOpensWithACardAndPaintsTheLampsReachedByChannel()
        ' Passing Nothing removes both environment variables, so the form starts with default
        ' settings.
        Using form As IoFormControl = ShowForm(Nothing, Nothing)
            Assert.Equal("I/O测试", form.Text)
            Assert.Equal("第32位", form.CB_OutNo(31).Text)
            Assert.Same(form.FrameOutPut, form.S_OutputNo(31).Parent)
            Assert.Same(form.FrameInput, form.S_InputNo(0).Parent)
            Assert.Equal(1S, TotalCards)
            ' The four reference shapes must all differ, or the lamp checks could not tell the
            ' levels apart.
            Assert.Equal(4, {form.Shape1, form.Shape2, form.Shape5, form.Shape4}.Select(Function(s) s.BackColor).Distinct().Count())
            Assert.Equal(form.Shape5.BackColor, form.Shape6.BackColor)
            AssertLevels(form, form.S_InputNo, {})
            AssertLevels(form, form.S_OutputNo, {})
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithNoCardAMessageSaysSoAndTheCardIsNotCalledAgain()
        Dim message As Form = Nothing
        ' Polls every 100 ms for any open form other than the window, keeps it, and closes it, so
        ' the message cannot hold up the test.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If TypeOf open IsNot IoFormControl Then message = open
                                    Next
                                    If message IsNot Nothing Then closer.Stop() : message.Close()
                                End Sub
        closer.Start()
        Using form As IoFormControl = ShowForm("0", "FFFFFFFF")
            Assert.NotNull(message)
            Assert.IsNotType(Of IoFormControl)(message)
            Assert.Equal(0S, TotalCards)
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.CB_OutNo(5).Enabled)
            ' Lamp 0 stays red even though every input bit is set, so the lamps are never painted
            ' without a card.
            Assert.Equal(Color.Red, form.S_InputNo(0).BackColor)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InputLampsShowEachBitOfThePortSignBitIncluded()
        ' 80000005 hex sets bits 0 and 2 (the low 5 is 101 binary) and bit 31, the sign bit of a
        ' 32-bit value, so lamps 0, 2 and 31 should read high.
        Using form As IoFormControl = ShowForm(Nothing, "80000005")
            AssertLevels(form, form.S_InputNo, {0, 2, 31})
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EachClickTogglesItsOutputAndLamp()
        Using form As IoFormControl = ShowForm(Nothing, Nothing)
            form.CB_OutNo(5).PerformClick()
            form.CB_OutNo(31).PerformClick()
            Pump()
            AssertLevels(form, form.S_OutputNo, {5, 31})
            form.CB_OutNo(5).PerformClick()
            Pump()
            AssertLevels(form, form.S_OutputNo, {31})
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowReleasesTheCard()
        Using form As IoFormControl = ShowForm(Nothing, Nothing)
            form.CB_OutNo(5).PerformClick()
            ' Reads bit 5 of card 0 directly, not through the lamp.
            Assert.Equal(1S, Enc7480_Read_OutBit(0, 5))
            form.Close()
            Assert.Equal(0S, Enc7480_Read_OutBit(0, 5))
        End Using
    End Sub
End Class
