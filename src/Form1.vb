Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form1
    ''' <summary>
    ''' Both controls start disabled, matching the unchecked box.
    ''' </summary>
    Private Sub chkRepeat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkRepeat.CheckedChanged 'event handling chkRepeat check changed
        Dim repeatCheckState As Boolean = chkRepeat.Checked   'dimensioning variable repeatCheckState to check & set enabled status of other related components
        lblRepeat.Enabled = repeatCheckState 'enables/disables lblRepeat based on repeatCheckState
        numboxRepeat.Enabled = repeatCheckState 'enables/disables numboxRepeat based on repeatCheckState
    End Sub


    ''''
    ''''Numeric variables initialization & decaration. Have used common terminology. For instance, the Table consists of Num entries in which the sine values are stored in GrpEntry form from 0 to Num-1.
    ''''Angle represents the complete angle whose table is to be created and Peak holds the CONSTANT to which each Sine Value is mulitplied.
    ''''Offset is the CONSTANT that is added to each table entry.
    ''''Angle represents the angle that each table index represents.
    ''''0...0 degree, 1...90 degrees, 2...180, 3...270, 4...360. Each entry in the table represents one-fourth angle.

    ''''Final Variables...
    Dim Num As Integer, Peak As Integer, Angle As Integer
    ''' <summary>
    ''' Radians per entry. Entries run from 0 to Num-1, so the table stops one step short of Angle:
    ''' with Angle 180 and Num 32 the last entry is at 174.375 degrees.
    ''' </summary>
    Dim StepSize As Double
    Dim Offset As Integer

    Private Sub bttnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles bttnCalculate.Click
        Dim Theta As Double = 0, Temp As Double = 0 'dimensioning 2 variables i.e Theta & Temp

        'declaring variabels RepeatTimes, Ct1 and Ct2...
        'RepeatTimes is for storing the quantity of times the same set of values is to be repreated if check box chkRepeat is checked by user
        Dim RepeatTimes As Integer

        'Ct1 and Ct2 are counters meant for FOR loop
        Dim Ct1 As Integer = 0, Ct2 As Integer = 0

        'Chain is the string that holds the values from each result obtained from the table. These values are separate by commas.
        Dim Chain As String = "", ChainRepeat As String = ""

        'converting types from Decimal to Integer.
        RepeatTimes = CInt(Me.numboxRepeat.Value)
        'initialising values of few Final variables
        Num = CInt(Me.numboxNumber.Value)
        Peak = CInt(Me.numboxPeak.Value)
        Angle = CInt(Me.numboxAngle.Value)
        Offset = CInt(Me.numboxOffset.Value)

        'resetting old chart points
        SineChart.Series(0).Points.Clear()

        'setting stepSize, dividing Angle by 180*(Num) extracts the angle each index/entry represents
        'by multiplying that with the index, we get the respective angle to be passed to sin function (on respective values of index, 0 to Num-1, as index is our counter)
        StepSize = Angle * Math.PI / (180 * Num)

        ' numboxNumber has a minimum of 4, so the StepSize divisor is never zero and this loop
        ' always runs.
        For Ct1 = 0 To Num - 1
            'Theta variable holds the angle which differs from index to index. Theta, if said in degrees can be denoted as (180/(Num-1))*i 
            'for "i" as index from 0 to Num-1. Since Num = Angle/StepSize, replacing Num in above expression, we get (Angle*i)/StepSize for "i" as index of table
            Theta = StepSize * Ct1
            ' CLng rounds to the nearest whole number, halves to even. With Peak 250, Num 32 and
            ' Angle 180, entry 1 is 250 * sin(5.625 degrees) = 24.50, stored as 25.
            Temp = CLng(Math.Sin(Theta) * Peak)
            ' Entries go negative when Offset is below Peak and Angle passes 180 degrees.
            Chain = Chain & Int(Temp + Offset) 'appending result for each "i" into string Chain. Be noted that there are additional steps of recording to string that are taken for emabling a user
            'to be able to redirect values from textbox txtValues to another textbox.
            If Ct1 < (Num - 1) Then Chain = Chain & ", " 'creating separation between variables to be written in the textbox
            SineChart.Series(0).Points.Add(Temp + Offset) 'adding point to chart
        Next
        'the above process was to add 1 quadrant to string Chain. It is also assigned to variable ChainRepeat. These are the steps taken to create repetition.
        'One of the primary uses of this tool is to generate C complaint code e.g for Waveform generator. This might also be used by many other engineers complaint
        'with various programming languages.
        'For making repetitions easier for user, the final repetition each is stored in sting ChainRepeat. When repetition is needed, all Num values in the table are
        'appended to this ChainRepeat which forms the user desired result as setup in first place
        ChainRepeat = Chain
        If chkRepeat.Checked Then
            ' The first set is already in Chain, so the output holds RepeatTimes + 1 sets. The
            ' box's range of 1 to 6 gives 2 to 7 sets.
            For Ct1 = 1 To RepeatTimes
                Chain = Chain & ", " & ChainRepeat
                For Ct2 = 0 To Num - 1
                    Theta = StepSize * Ct2
                    ' Recomputes the first loop's values so the chart shows every repeated set,
                    ' matching the text.
                    Temp = CLng(Math.Sin(Theta) * Peak)   'Returning Double Sine Value
                    SineChart.Series(0).Points.Add(Temp + Offset) 'Adding points to the chart
                Next
            Next

        End If
        txtValues.Text = Chain 'refering contents of value variable "Chain" into TextBox labeled txtValues

    End Sub

    Private Sub bttnCopy_Click(sender As System.Object, e As System.EventArgs) Handles bttnCopy.Click
        'Code for bttnCopy_Click event.
        If txtValues.Text <> "" Then

            ' The empty check matters because Clipboard.SetText throws on an empty string.
            Clipboard.SetText(txtValues.Text)
            MsgBox("Sine Table copied to clipboard successfully!", MsgBoxStyle.Information)
        Else
            MsgBox("Nothing to copy!", MsgBoxStyle.Information)
        End If

    End Sub


    ''' <summary>
    ''' Clears only the text; the chart keeps its points until Clear Graph Area is pressed.
    ''' </summary>
    Private Sub bttnClear_Click(sender As System.Object, e As System.EventArgs) Handles bttnClearTable.Click
        'Code for bttnClear_Click event.
        txtValues.Text = ""
    End Sub

    Private Sub bttnClearGraph_Click(sender As System.Object, e As System.EventArgs) Handles bttnClearGraph.Click 'clearing chart points
        SineChart.Series(0).Points.Clear()
    End Sub

    Private Sub bttnAbout_Click(sender As System.Object, e As System.EventArgs) Handles bttnAbout.Click 'calling about dialog box
        My.Forms.AboutBox1.ShowDialog()
    End Sub
End Class
