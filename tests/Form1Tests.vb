' Drives Form1 as the program does: fills its boxes by name, checks load cases and clicks its buttons.
' Expected values are worked out by hand from the formulas in Button4_Click for a pontoon
' H=3, B=6, L=10 m with M=N=1 and the designer's defaults (grc 24, gq 10.1, 0.15 m plates, 5°).
Public Class Form1Tests
    ''' <summary>
    ''' Names of the first result column's output boxes, in the order the expected arrays list them;
    ''' the tests compare index 2 with the metacentric height and index 5 with the stability text.
    ''' </summary>
    Private Shared ReadOnly Column1 As String() = {"Draft1", "PeriodRoll1", "Metacenter1", "Restore1", "Gravity1", "Stable1"}
    ''' <summary>
    ''' The second column, in the same order; the tests read it only when H1 is above zero, the case
    ''' with water.
    ''' </summary>
    Private Shared ReadOnly Column2 As String() = {"Draft2", "PeriodRoll2", "Metacenter2", "Restore2", "Gravity2", "Stable2"}

    Private Shared Function Open() As Form1
        Dim f As New Form1()
        ' Showing the form comes first because a child control reports Visible as False while its
        ' form is hidden, so the visibility asserts depend on it.
        f.Show()
        ' Each pair is split at "=": "HeightH=3" gives the control name HeightH and the text "3".
        ' Controls(name) searches only the form's direct children, so each box must sit on the
        ' form itself.
        For Each pair In {"HeightH=3", "widthB=6", "LenghtL=10", "NumM=1", "NumN=1", "HeightH1=0"}
            f.Controls(pair.Split("="c)(0)).Text = pair.Split("="c)(1)
        Next
        Return f
    End Function

    ' Checks the load case (-1 for none), sets H1 and w, clicks 3 計算 and returns both result columns.
    Private Shared Function Calculate(f As Form1, item As Integer, h1 As String, Optional w As String = "0") As String()()
        Dim list = CType(f.Controls("CheckedListBox1"), CheckedListBox)
        ' Checks only add up: an earlier check stays on a reused form. An item of -1 leaves the
        ' list untouched, which the nothing-checked test relies on.
        If item >= 0 Then list.SetItemChecked(item, True)
        f.Controls("HeightH1").Text = h1
        f.Controls("WeightW").Text = w
        ' PerformClick runs the handler only while the button is visible and enabled, and it
        ' returns after the handler finishes.
        CType(f.Controls("Button4"), Button).PerformClick()
        ' Index 0 of the result is the first column and index 1 the second; both are read after
        ' the click.
        Return {Array.ConvertAll(Column1, Function(n) f.Controls(n).Text), Array.ConvertAll(Column2, Function(n) f.Controls(n).Text)}
    End Function

    ' Selects an item of the list and returns how many message boxes it showed, closing each one.
    Private Shared Function SelectItem(f As Form1, item As Integer) As Integer
        Return MessagesShown(f, Sub() CType(f.Controls("CheckedListBox1"), CheckedListBox).SelectedIndex = item)
    End Function

    ' Runs the action and returns how many message boxes it showed, closing each one.
    Private Shared Function MessagesShown(f As Form1, action As Action) As Integer
        Dim shown = 0
        ' A modal message box runs its own message loop, so the tick can fire while action is
        ' blocked inside it.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each other As Form In Application.OpenForms
                                        ' Exit For is needed because closing a form changes
                                        ' OpenForms during the loop. Each tick closes and counts
                                        ' at most one form other than f.
                                        If other IsNot f Then shown += 1 : other.Close() : Exit For
                                    Next
                                End Sub
        closer.Start()
        action()
        ' Disposing stops the timer, so nothing is counted or closed after the count is returned.
        closer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsControlsAndPlaceholderPicture()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using f = Open()
            Assert.True(f.Visible)
            ' The count covers only the form's direct children, not controls nested inside
            ' containers.
            Assert.Equal(66, f.Controls.Count)
            Assert.NotNull(CType(f.Controls("PictureBox2"), PictureBox).Image)
            Assert.Equal("3       計        算", f.Controls("Button4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingACheckedLoadCaseShowsItsMessageAndWeightBox()
        Using f = Open()
            ' Item 1 is not checked yet, so selecting it shows no message. After item 2 is
            ' checked, selecting it shows exactly one.
            Assert.Equal(0, SelectItem(f, 1))
            Assert.False(f.Controls("WeightW").Visible)
            CType(f.Controls("CheckedListBox1"), CheckedListBox).SetItemChecked(2, True)
            Assert.Equal(1, SelectItem(f, 2))
            Assert.True(f.Controls("Label12").Visible)
            Assert.True(f.Controls("WeightW").Visible)
            Assert.False(f.Controls("Label11").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BallastLoadDryThenWithWater()
        Using f = Open()
            Dim dry = Calculate(f, 0, "0")
            Assert.Equal({"1.51", "3.09", "1.27", "100.88", "1.48", "安  定"}, dry(0))
            Assert.False(f.Controls("Draft2").Visible)
            Assert.False(f.Controls("Label28").Visible)
            ' Item 0 is still checked from the first call. Only H1 changes, from 0 to 1, which
            ' shows the second column.
            Dim wet = Calculate(f, 0, "1")
            Assert.Equal({"2.39", "3.41", "1.04", "131.54", "1.17", "安  定"}, wet(1))
            Assert.True(f.Controls("Draft2").Visible)
            Assert.True(f.Controls("Label28").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BallastLoadAboveFiveDegreesUsesTheWedge()
        Using f = Open()
            ' Ten degrees is above the 5° default named in the test's name.
            f.Controls("Angle").Text = "10"
            Assert.Equal("205.86", Calculate(f, 0, "0")(0)(3))
        End Using
    End Sub

    <Fact>
    Public Sub NegativeMetacentricHeightIsUnstable()
        Using f = Open()
            ' H=10 and B=2 give a tall, narrow section, whose metacentric height comes out
            ' negative.
            f.Controls("HeightH").Text = "10"
            f.Controls("widthB").Text = "2"
            Dim dry = Calculate(f, 0, "0")(0)
            Assert.Equal("-1.43", dry(2))
            Assert.Equal("不安定", dry(5))
        End Using
    End Sub

    <Fact>
    Public Sub NothingCheckedCalculatesTheBallastLoad()
        Using f = Open()
            ' Even with a weight of 5, the draft matches the dry ballast draft of 1.51 from the
            ' ballast test.
            Assert.Equal("1.51", Calculate(f, -1, "0", "5")(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub CalculateAfterResetAsksForNumbers()
        Using f = Open()
            Calculate(f, 0, "0")
            CType(f.Controls("Button2"), Button).PerformClick()
            ' The reset empties HeightH, so the click shows one message and writes no results.
            Assert.Equal(1, MessagesShown(f, Sub() CType(f.Controls("Button4"), Button).PerformClick()))
            Assert.Equal("", f.Controls("Draft1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FullLoadDryAndWithWater()
        Using f = Open()
            Dim result = Calculate(f, 1, "1", "5")
            Assert.Equal({"2.00", "4.33", "0.65", "68.32", "1.85", "安  定"}, result(0))
            Assert.Equal({"2.89", "3.88", "0.80", "122.08", "1.49", "安  定"}, result(1))
        End Using
    End Sub

    <Fact>
    Public Sub EccentricLoadDryAndWithWater()
        Using f = Open()
            Dim result = Calculate(f, 2, "1", "5")
            Assert.Equal({"1.75", "3.24", "1.15", "106.89", "1.48", "安  定"}, result(0))
            Assert.Equal({"2.64", "3.06", "1.29", "180.27", "1.17", "安  定"}, result(1))
        End Using
    End Sub

    <Fact>
    Public Sub ResetRestoresTheInputs()
        Using f = Open()
            CType(f.Controls("CheckedListBox1"), CheckedListBox).SetItemChecked(1, True)
            SelectItem(f, 1)
            f.Controls("gamaRC").Text = "25"
            Calculate(f, 1, "0", "5")
            CType(f.Controls("Button2"), Button).PerformClick()
            Assert.Equal("24", f.Controls("gamaRC").Text)
            Assert.Equal("", f.Controls("HeightH").Text)
            ' After the reset the weight box holds "0", not empty, while every output box is
            ' cleared. The second column is visible again even though this run used H1 = 0.
            Assert.Equal("0", f.Controls("WeightW").Text)
            Assert.Equal("", f.Controls("Draft1").Text)
            Assert.Equal("", f.Controls("Stable2").Text)
            Assert.Equal(0, CType(f.Controls("CheckedListBox1"), CheckedListBox).CheckedItems.Count)
            Assert.False(f.Controls("WeightW").Visible)
            Assert.False(f.Controls("Label11").Visible)
            Assert.True(f.Controls("Draft2").Visible)
            Assert.True(f.Controls("Label28").Visible)
        End Using
    End Sub
End Class
