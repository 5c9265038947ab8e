''' <summary>
''' Drives the real Form1 as a user does: shown on screen, number boxes set, buttons pressed.
''' </summary>
Public Class FormJobsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each Fact and disposes it afterwards, so every
    ''' test gets its own fresh Form1 and none sees another's table, chart or ticked boxes.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form raises its Load event and makes its controls visible, so button presses
        ' and box changes reach the form as they would for a user.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' The four boxes are set before the click, so the calculation reads all of them together.
    ''' NumericUpDown throws if a value lies outside its Minimum and Maximum, so arguments must stay
    ''' within the form's ranges.
    ''' </summary>
    Private Function Calculate(number As Integer, peak As Integer, angle As Integer, offset As Integer) As String
        form.numboxNumber.Value = number
        form.numboxPeak.Value = peak
        form.numboxAngle.Value = angle
        form.numboxOffset.Value = offset
        form.bttnCalculate.PerformClick()
        Return form.txtValues.Text
    End Function

    Private Function ChartValues() As String
        ' The points are joined with the same ", " separator as the table, and a whole Double such
        ' as 25.0 prints as "25", so matching charts and tables give equal strings.
        Return String.Join(", ", form.SineChart.Series(0).Points.Select(Function(p) p.YValues(0)))
    End Function

    ''' <summary>
    ''' Presses a button that opens a modal dialog, closes the dialog from a timer so that no run hangs,
    ''' and returns what the dialog said: the message box's text, or the About box's title.
    ''' </summary>
    Private Function PressAndCloseDialog(button As Button) As String
        Dim said As String = Nothing
        ' The Tick handler runs on the UI thread from inside the modal dialog's own message loop,
        ' which is the only way to reach the dialog while the button press below is still blocked.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ' Any visible open form other than the main one counts as the dialog, and until
                ' one appears each tick returns and the timer keeps polling every 100 ms.
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible)
                If dialog Is Nothing Then Return
                ' The timer is stopped before the dialog is closed, so a later tick cannot find
                ' another form and overwrite the answer.
                closer.Stop()
                Dim about = TryCast(dialog, AboutBox1)
                If about IsNot Nothing Then
                    said = about.lblTitle.Text
                    about.bttnOK.PerformClick()
                Else
                    ' Mono's message box keeps its text in this field.
                    said = CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog))
                    dialog.Close()
                End If
            End Sub
        closer.Start()
        ' This press does not return until the timer has closed the dialog, so the answer is
        ' already set when it comes back.
        button.PerformClick()
        closer.Dispose()
        Return said
    End Function

    <Fact>
    Public Sub Start_CreatesMainFormWithItsResources()
        ' OnCreateMainForm and MainForm are protected members of the application that My.Application.Run starts.
        Dim app As New Global.Smart_Sine.My.MyApplication()
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' Calling OnCreateMainForm directly builds the main form as My.Application.Run would,
        ' without starting a message loop that would block the test.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Using main = Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
            Assert.Equal("Smart Sine", main.Text)
            Assert.NotNull(main.Icon)
            For Each help In {main.imgH1, main.imgH2, main.imgH3, main.imgH4, main.imgH5, main.imgH6}
                Assert.NotNull(help.Image)
                Assert.NotEmpty(main.ToolTip1.GetToolTip(help))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_FillsTableAndChartWithTheSameValues()
        Calculate(32, 250, 180, 0)
        ' Calculating twice and still expecting 32 values shows that a second run replaces the
        ' table rather than appending to it. The values match a step of 180/32 = 5.625 degrees:
        ' 250 × sin(5.625°) ≈ 24.5 rounds to 25, and the last index, 31, mirrors the first, giving
        ' 25.
        Dim table = Calculate(32, 250, 180, 0)
        Assert.StartsWith("0, 25, 49, 73, 96, ", table)
        Assert.EndsWith(", 73, 49, 25", table)
        Assert.Equal(32, table.Split(","c).Length)
        Assert.Equal(table, ChartValues())
    End Sub

    <Fact>
    Public Sub Calculate_RoundsEachSineAndAddsOffset()
        ' Step 360/8 = 45 degrees: 100 × sin(45°) ≈ 70.7 rounds to 71 and becomes 121 with the
        ' offset of 50, while sin(225°) gives −71 + 50 = −21.
        Assert.Equal("50, 121, 150, 121, 50, -21, -50, -21", Calculate(8, 100, 360, 50))
    End Sub

    <Fact>
    Public Sub Repeat_WritesRepeatTimesPlusOneSetsToTableAndChart()
        form.chkRepeat.Checked = True
        form.numboxRepeat.Value = 2
        Dim table = Calculate(4, 10, 180, 0)
        ' Repeat 2 yields (2 + 1) × 4 = 12 values, the four-point set 0, 7, 10, 7 written three
        ' times, where 10 × sin(45°) ≈ 7.07 rounds to 7.
        Assert.Equal("0, 7, 10, 7, 0, 7, 10, 7, 0, 7, 10, 7", table)
        Assert.Equal(table, ChartValues())
    End Sub

    <Fact>
    Public Sub Repeat_TimesBoxEnabledOnlyWhileTickedAndIgnoredWhenUnticked()
        Assert.False(form.lblRepeat.Enabled Or form.numboxRepeat.Enabled)
        form.chkRepeat.Checked = True
        Assert.True(form.lblRepeat.Enabled And form.numboxRepeat.Enabled)
        form.numboxRepeat.Value = 3
        form.chkRepeat.Checked = False
        Assert.False(form.lblRepeat.Enabled Or form.numboxRepeat.Enabled)
        ' Repeat was set to 3 before unticking, yet only the plain four values appear, so an
        ' unticked box makes the form ignore the repeat count.
        Assert.Equal("0, 7, 10, 7", Calculate(4, 10, 180, 0))
    End Sub

    <Fact>
    Public Sub Copy_PutsTableOnClipboardAndSaysSo()
        Dim table = Calculate(32, 250, 180, 0)
        Assert.Equal("Sine Table copied to clipboard successfully!", PressAndCloseDialog(form.bttnCopy))
        Assert.Equal(table, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Copy_WithEmptyTableSaysNothingToCopyAndLeavesClipboard()
        ' The clipboard is seeded with known text, so the test can show that an empty table leaves
        ' it untouched.
        Clipboard.SetText("left alone")
        Assert.Equal("Nothing to copy!", PressAndCloseDialog(form.bttnCopy))
        Assert.Equal("left alone", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ClearTable_EmptiesTextAndKeepsChart()
        Calculate(32, 250, 180, 0)
        form.bttnClearTable.PerformClick()
        Assert.Equal("", form.txtValues.Text)
        Assert.Equal(32, form.SineChart.Series(0).Points.Count)
    End Sub

    <Fact>
    Public Sub ClearGraph_RemovesPointsAndKeepsText()
        Dim table = Calculate(32, 250, 180, 0)
        form.bttnClearGraph.PerformClick()
        Assert.Empty(form.SineChart.Series(0).Points)
        Assert.Equal(table, form.txtValues.Text)
    End Sub

    <Fact>
    Public Sub About_OpensAboutBoxThatOkCloses()
        Assert.Equal("Smart Sine", PressAndCloseDialog(form.bttnAbout))
        ' My.MyProject.Forms.AboutBox1 is the project's default AboutBox1 instance, and after OK
        ' it must no longer be shown.
        Assert.False(Global.Smart_Sine.My.MyProject.Forms.AboutBox1.Visible)
    End Sub
End Class
