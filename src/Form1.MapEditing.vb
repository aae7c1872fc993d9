' Edits the ignition maps and the compensation curve on the main form. The map buttons step all
' sixteen angle points of one map up or down by 0.1, writing each result to the control's Text.
' After all sixteen are rewritten, they pass that map's container to TakeShownValues. The
' compensation combo box either unlocks the fifteen compensation points for hand editing or locks
' them and loads one of three fixed curves.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lowers every map 2 angle point by 0.1 per click, one control at a time, then passes
    ''' GroupBox_IgnMap2 to TakeShownValues. The other three step buttons share
    ''' ButtonPlusMinusIgn_Click, so the step size or point count must be changed in both places.
    ''' </summary>
    Private Sub ButtonMinusIgn2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMinusIgn2.Click
        '***************
        IgnAnglePoint1Map2.Text = Convert.ToDouble(IgnAnglePoint1Map2.Value) - 0.1
        IgnAnglePoint2Map2.Text = Convert.ToDouble(IgnAnglePoint2Map2.Value) - 0.1
        IgnAnglePoint3Map2.Text = Convert.ToDouble(IgnAnglePoint3Map2.Value) - 0.1
        IgnAnglePoint4Map2.Text = Convert.ToDouble(IgnAnglePoint4Map2.Value) - 0.1
        IgnAnglePoint5Map2.Text = Convert.ToDouble(IgnAnglePoint5Map2.Value) - 0.1
        IgnAnglePoint6Map2.Text = Convert.ToDouble(IgnAnglePoint6Map2.Value) - 0.1
        IgnAnglePoint7Map2.Text = Convert.ToDouble(IgnAnglePoint7Map2.Value) - 0.1
        IgnAnglePoint8Map2.Text = Convert.ToDouble(IgnAnglePoint8Map2.Value) - 0.1
        IgnAnglePoint9Map2.Text = Convert.ToDouble(IgnAnglePoint9Map2.Value) - 0.1
        IgnAnglePoint10Map2.Text = Convert.ToDouble(IgnAnglePoint10Map2.Value) - 0.1
        IgnAnglePoint11Map2.Text = Convert.ToDouble(IgnAnglePoint11Map2.Value) - 0.1
        IgnAnglePoint12Map2.Text = Convert.ToDouble(IgnAnglePoint12Map2.Value) - 0.1
        IgnAnglePoint13Map2.Text = Convert.ToDouble(IgnAnglePoint13Map2.Value) - 0.1
        IgnAnglePoint14Map2.Text = Convert.ToDouble(IgnAnglePoint14Map2.Value) - 0.1
        IgnAnglePoint15Map2.Text = Convert.ToDouble(IgnAnglePoint15Map2.Value) - 0.1
        IgnAnglePoint16Map2.Text = Convert.ToDouble(IgnAnglePoint16Map2.Value) - 0.1
        '***************
        TakeShownValues(GroupBox_IgnMap2)
    End Sub
    ''' <summary>
    ''' Raises (+) or lowers (-) every point of map 1, and raises every point of map 2, by 0.1 degree
    ''' per click, as ButtonMinusIgn2_Click lowers map 2.
    ''' </summary>
    Private Sub ButtonPlusMinusIgn_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPlusIgn1.Click, ButtonMinusIgn1.Click, ButtonPlusIgn2.Click
        ' Only ButtonPlusIgn2 selects map 2; both map 1 buttons give "Map1", the suffix of the
        ' control names searched below.
        Dim map As String = If(sender Is ButtonPlusIgn2, "Map2", "Map1")
        ' Only ButtonMinusIgn1 steps down: ButtonPlusIgn1 gives Map1 with +0.1, and ButtonPlusIgn2
        ' gives Map2 with +0.1.
        Dim change As Double = If(sender Is ButtonMinusIgn1, -0.1, 0.1)
        Dim point As NumericUpDown = Nothing
        For i = 1 To 16
            ' Builds names such as IgnAnglePoint7Map1 and searches all nested containers, taking
            ' the first match. Every name must exist, or indexing the empty result throws and
            ' leaves the later points unchanged.
            point = Controls.Find("IgnAnglePoint" & i & map, True)(0)
            ' A point at 10 becomes about 10.1 on a plus click, or about 9.9 on ButtonMinusIgn1.
            point.Text = Convert.ToDouble(point.Value) + change
        Next
        ' After the loop, point holds point 16 of the chosen map, so its Parent serves as the
        ' container for all sixteen points.
        TakeShownValues(point.Parent)
    End Sub
    ''' <summary>
    ''' Opens FormCompensation modelessly, so this form stays usable while it is shown.
    ''' </summary>
    Private Sub CompensationCurveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        FormCompensation.Show()
    End Sub
    ''' <summary>
    ''' Index 0 unlocks the fifteen points, and indexes 1 to 3 lock them and load a fixed curve. Any
    ''' other index, including -1 when nothing is selected, leaves the points as they are.
    ''' </summary>
    Private Sub ComboBoxCompensation_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxCompensation.SelectedIndexChanged
        '****************
        Select Case ComboBoxCompensation.SelectedIndex
            ' Values are not reset, so editing starts from whatever curve was last loaded or
            ' typed.
            Case 0
                CompAnglePoint1.Enabled = True
                CompAnglePoint2.Enabled = True
                CompAnglePoint3.Enabled = True
                CompAnglePoint4.Enabled = True
                CompAnglePoint5.Enabled = True
                CompAnglePoint6.Enabled = True
                CompAnglePoint7.Enabled = True
                CompAnglePoint8.Enabled = True
                CompAnglePoint9.Enabled = True
                CompAnglePoint10.Enabled = True
                CompAnglePoint11.Enabled = True
                CompAnglePoint12.Enabled = True
                CompAnglePoint13.Enabled = True
                CompAnglePoint14.Enabled = True
                CompAnglePoint15.Enabled = True
            ' The curve falls from 5 at points 1 and 2, through 0 at points 5 and 6, to -7 at
            ' points 11 and 12, and then rises to -5 at point 15.
            Case 1
                CompAnglePoint1.Enabled = False
                CompAnglePoint2.Enabled = False
                CompAnglePoint3.Enabled = False
                CompAnglePoint4.Enabled = False
                CompAnglePoint5.Enabled = False
                CompAnglePoint6.Enabled = False
                CompAnglePoint7.Enabled = False
                CompAnglePoint8.Enabled = False
                CompAnglePoint9.Enabled = False
                CompAnglePoint10.Enabled = False
                CompAnglePoint11.Enabled = False
                CompAnglePoint12.Enabled = False
                CompAnglePoint13.Enabled = False
                CompAnglePoint14.Enabled = False
                CompAnglePoint15.Enabled = False
                ' Each preset must lie within the control's Minimum and Maximum, since setting
                ' Value outside that range throws ArgumentOutOfRangeException.
                CompAnglePoint1.Value = 5
                CompAnglePoint2.Value = 5
                CompAnglePoint3.Value = 2.2
                CompAnglePoint4.Value = 1
                CompAnglePoint5.Value = 0
                CompAnglePoint6.Value = 0
                CompAnglePoint7.Value = -0.5
                CompAnglePoint8.Value = -1
                CompAnglePoint9.Value = -2
                CompAnglePoint10.Value = -5.5
                CompAnglePoint11.Value = -7
                CompAnglePoint12.Value = -7
                CompAnglePoint13.Value = -6.5
                CompAnglePoint14.Value = -6
                CompAnglePoint15.Value = -5
            ' A deeper curve than case 1: 4.5 at points 1 and 2, down to -9 at point 11, and back
            ' to -6 at point 15.
            Case 2
                CompAnglePoint1.Enabled = False
                CompAnglePoint2.Enabled = False
                CompAnglePoint3.Enabled = False
                CompAnglePoint4.Enabled = False
                CompAnglePoint5.Enabled = False
                CompAnglePoint6.Enabled = False
                CompAnglePoint7.Enabled = False
                CompAnglePoint8.Enabled = False
                CompAnglePoint9.Enabled = False
                CompAnglePoint10.Enabled = False
                CompAnglePoint11.Enabled = False
                CompAnglePoint12.Enabled = False
                CompAnglePoint13.Enabled = False
                CompAnglePoint14.Enabled = False
                CompAnglePoint15.Enabled = False
                CompAnglePoint1.Value = 4.5
                CompAnglePoint2.Value = 4.5
                CompAnglePoint3.Value = 1
                CompAnglePoint4.Value = -0.6
                CompAnglePoint5.Value = -1.5
                CompAnglePoint6.Value = -2
                CompAnglePoint7.Value = -2.5
                CompAnglePoint8.Value = -3.1
                CompAnglePoint9.Value = -4
                CompAnglePoint10.Value = -7.5
                CompAnglePoint11.Value = -9
                CompAnglePoint12.Value = -8.4
                CompAnglePoint13.Value = -7.5
                CompAnglePoint14.Value = -6.8
                CompAnglePoint15.Value = -6
            Case 3 ' No compensation
                CompAnglePoint1.Enabled = False
                CompAnglePoint2.Enabled = False
                CompAnglePoint3.Enabled = False
                CompAnglePoint4.Enabled = False
                CompAnglePoint5.Enabled = False
                CompAnglePoint6.Enabled = False
                CompAnglePoint7.Enabled = False
                CompAnglePoint8.Enabled = False
                CompAnglePoint9.Enabled = False
                CompAnglePoint10.Enabled = False
                CompAnglePoint11.Enabled = False
                CompAnglePoint12.Enabled = False
                CompAnglePoint13.Enabled = False
                CompAnglePoint14.Enabled = False
                CompAnglePoint15.Enabled = False
                ' A later switch to index 0 starts editing from this flat curve.
                CompAnglePoint1.Value = 0
                CompAnglePoint2.Value = 0
                CompAnglePoint3.Value = 0
                CompAnglePoint4.Value = 0
                CompAnglePoint5.Value = 0
                CompAnglePoint6.Value = 0
                CompAnglePoint7.Value = 0
                CompAnglePoint8.Value = 0
                CompAnglePoint9.Value = 0
                CompAnglePoint10.Value = 0
                CompAnglePoint11.Value = 0
                CompAnglePoint12.Value = 0
                CompAnglePoint13.Value = 0
                CompAnglePoint14.Value = 0
                CompAnglePoint15.Value = 0
        End Select
    End Sub
End Class
