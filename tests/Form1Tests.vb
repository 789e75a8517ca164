' Drives the real Form1 as a user does: fills its boxes, clicks its buttons and reads what it shows.
Public Class Form1Tests
    ''' <summary>
    ''' Holds a new form for each test: SetUp creates it and TearDown closes it, so no test sees
    ''' text left by another.
    ''' </summary>
    Private Window As Caisson.Form1

    <SetUp>
    Public Sub OpenWindow()
        Window = New Caisson.Form1()
        ' The form is shown before any click, because PerformClick raises Click only when the
        ' button can be selected, which needs it visible.
        Window.Show()
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        Window.Close()
    End Sub

    ' Fills H, B, L, M, N, te, ti, t0, ts, angle and H1 in that order, then clicks 計算.
    Private Sub Calculate(ParamArray values() As String)
        ' Each name is paired with the value at the same index, so fewer than eleven values
        ' throws. Controls(name) searches only the form's direct children by Name.
        Dim names() As String = {"HeightH", "widthB", "LenghtL", "NumM", "NumN", "Coner", "DepthWall", "DepthOutW", "DepthSlab", "Angle", "HeightH1"}
        For i = 0 To names.Length - 1
            Window.Controls(names(i)).Text = values(i)
        Next
        CType(Window.Controls("Button4"), Button).PerformClick()
    End Sub

    ' T, D, MG, R, TG and the verdict of result column 1 or 2, as shown.
    Private Function Column(n As Integer) As String
        ' Joins the six texts with single spaces, giving for example "17.13 5.37 0.11 108.20 4.12
        ' 安  定". The two spaces inside the verdict come from the label itself.
        Return String.Join(" ", {"PeriodRoll", "Draft", "Metacenter", "Restore", "Gravity", "Stable"}.Select(Function(name) Window.Controls(name & n).Text))
    End Function

    Private Function Column2Visible() As Boolean()
        ' Gives one flag per control, so [Is].All can check the whole second column together with
        ' its labels.
        Return {"Draft2", "PeriodRoll2", "Metacenter2", "Restore2", "Gravity2", "Stable2", "Label28", "Label34", "Label13", "Label32", "Label14", "Label8", "Label9"}.Select(Function(name) Window.Controls(name).Visible).ToArray()
    End Function

    Private Function Texts(ParamArray names() As String) As String()
        Return names.Select(Function(name) Window.Controls(name).Text).ToArray()
    End Function

    <Test>
    Public Sub OpensWithDefaultInputsAndDiagram()
        Assert.That(Texts("HeightH", "widthB", "LenghtL", "NumM", "NumN", "HeightH1"), [Is].All.Empty)
        ' The unit weight starts as "24.0", while after a reset it reads "24".
        Assert.That(Texts("gamaRC", "GamaQ", "Coner", "DepthWall", "DepthOutW", "DepthSlab", "Angle"), [Is].EqualTo({"24.0", "10.1", "0.15", "0.15", "0.15", "0.15", "5"}))
        Assert.That(CType(Window.Controls("PictureBox2"), PictureBox).Image.Size, [Is].EqualTo(New System.Drawing.Size(340, 505)))
    End Sub

    <Test>
    Public Sub ResetClearsResultsAndInputsAndShowsColumn2()
        ' The unit weight is changed first so that the reset is seen to restore it.
        Window.Controls("gamaRC").Text = "25"
        Calculate("10", "10", "20", "3", "2", "0.2", "0.3", "0.4", "0.5", "6", "0")
        CType(Window.Controls("Button2"), Button).PerformClick()
        ' Trimming and joining both columns means every result label must be blank.
        Assert.That(Column(1).Trim() & Column(2).Trim(), [Is].Empty)
        Assert.That(Texts("HeightH", "widthB", "LenghtL", "NumM", "NumN", "HeightH1"), [Is].All.Empty)
        Assert.That(Texts("gamaRC", "GamaQ", "Coner", "DepthWall", "DepthOutW", "DepthSlab", "Angle"), [Is].EqualTo({"24", "10.1", "0.15", "0.15", "0.15", "0.15", "5"}))
        Assert.That(Column2Visible(), [Is].All.True)
    End Sub

    <Test>
    Public Sub WithoutBallastShowsColumn1AndHidesColumn2()
        Calculate("10", "10", "20", "3", "2", "0.15", "0.2", "0.4", "0.5", "5", "0")
        Assert.That(Column(1), [Is].EqualTo("17.13 5.37 0.11 108.20 4.12 安  定"))
        Assert.That(Column2Visible(), [Is].All.False)
    End Sub

    <Test>
    Public Sub BallastAfterARunWithoutShowsColumn2()
        Calculate("10", "10", "20", "3", "2", "0.15", "0.2", "0.4", "0.5", "5", "0")
        ' The second run differs only in H1, going from 0 to 2. Column 1 must keep its earlier
        ' values while column 2 fills and appears.
        Calculate("10", "10", "20", "3", "2", "0.15", "0.2", "0.4", "0.5", "5", "2")
        Assert.That(Column(1), [Is].EqualTo("17.13 5.37 0.11 108.20 4.12 安  定"))
        Assert.That(Column(2), [Is].EqualTo("5.53 7.01 1.10 1356.75 3.51 安  定"))
        Assert.That(Column2Visible(), [Is].All.True)
    End Sub

    <Test>
    Public Sub AngleOver5TakesTheWedgeRestoringMoment()
        Calculate("10", "10", "20", "3", "2", "0.15", "0.2", "0.4", "0.5", "10", "0")
        ' Compared with the 5° run, only R changes, from 108.20 to 260.66. T, D, MG and TG stay
        ' the same.
        Assert.That(Column(1), [Is].EqualTo("17.13 5.37 0.11 260.66 4.12 安  定"))
    End Sub

    <Test>
    Public Sub TallNarrowCaissonIsUnstable()
        Calculate("20", "5", "10", "1", "1", "0.15", "0.2", "0.4", "0.5", "5", "0")
        ' A negative MG goes with a roll period shown as NaN and the verdict 不安定.
        Assert.That(Column(1), [Is].EqualTo("NaN 14.36 -2.08 -1314.40 9.40 不安定"))
    End Sub

    <Test>
    Public Sub CalculateAfterResetShowsAMessageAndComputesNothing()
        Dim messages As Integer
        ' The timer ticks on the UI thread, so it can fire inside any modal loop that the click
        ' opens. It counts and closes every form other than Window, which lets PerformClick
        ' return.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each message In Application.OpenForms.OfType(Of Form)().Where(Function(form) form IsNot Window).ToArray()
                                        messages += 1 : message.Close()
                                    Next
                                End Sub
        CType(Window.Controls("Button2"), Button).PerformClick()
        CType(Window.Controls("Button4"), Button).PerformClick()
        ' Disposing the timer stops it, so no tick reaches the form's teardown.
        closer.Dispose()
        Assert.That(messages, [Is].EqualTo(1))
        Assert.That(Column(1).Trim(), [Is].Empty)
    End Sub
End Class
