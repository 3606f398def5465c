''' <summary>
''' Drives the real windows as the program joins them. The results and mismatch windows are modal,
''' so a timer watches for them while a button's click runs, and reads them while they are open.
''' </summary>
Public Class PipePropertyReportTests
    Implements IDisposable

    Private ReadOnly main As New pipePropertyReport()
    Private ReadOnly seen As New List(Of Form)
    Private ReadOnly leftOpen As New List(Of Form)

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Runs act while a timer watches for other windows: each one is handed to look when it opens,
    ''' and closed on a later tick, and counted in leftOpen, if look left it open. A failure in look
    ''' closes the window and is thrown once act returns.
    ''' </summary>
    Private Sub Watch(ByVal act As Action, ByVal look As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If window Is main OrElse Not window.Visible Then Continue For
                    If seen.Contains(window) Then
                        leftOpen.Add(window)
                        window.Close()
                    Else
                        seen.Add(window)
                        Try
                            look(window)
                        Catch ex As Exception
                            failure = ex
                            window.Close()
                        End Try
                    End If
                Next
            End Sub
        timer.Start()
        act()
        timer.Stop()
        timer.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Shows the main window (its Load fills the lists and the table), chooses, and presses Calculate.</summary>
    Private Sub Calculate(ByVal look As Action(Of Form), ParamArray choices As String())
        main.Show()
        For i = 0 To choices.Length - 1
            Lists(main)(i).SelectedItem = choices(i)
            Assert.Equal(choices(i), Lists(main)(i).Text)
        Next
        Watch(AddressOf main.calButton.PerformClick, look)
    End Sub

    ''' <summary>Calculates with the choices and returns what read takes from the results window while it is open.</summary>
    Private Function ResultLabels(ByVal read As Func(Of resultForm, String()), ParamArray choices As String()) As String()
        Dim labels As String() = Nothing
        Calculate(Sub(window)
                      labels = read(DirectCast(window, resultForm))
                      window.Close()
                  End Sub, choices)
        Return labels
    End Function

    ''' <summary>The main window's lists: size, schedule, material, then the units, in the order of its rows.</summary>
    Private Shared Function Lists(ByVal window As pipePropertyReport) As ComboBox()
        Return {window.diaCombo, window.scheduleCombo, window.materialCombo, window.propCombo, window.areaCombo1, window.areaCombo2, window.weightCombo1, window.weightCombo2}
    End Function

    Private Shared Sub AssertDefaults(ByVal window As pipePropertyReport)
        Assert.Equal({"6", "40", "Steel", "in", "ft^2", "ft", "lb", "ft"}, Lists(window).Select(Function(list) list.Text))
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithFilledListsAndDefaults()
        Dim counts As Integer() = Nothing
        Watch(AddressOf pipePropertyReport.Main,
              Sub(window)
                  Assert.Equal("Pipe Properties", window.Text)
                  counts = Lists(window).Select(Function(list) list.Items.Count).ToArray()
                  AssertDefaults(window)
                  window.Close()
              End Sub)
        Assert.Equal({31, 17, 11, 5, 5, 4, 10, 4}, counts)
    End Sub

    <Fact>
    Public Sub CalculateShowsTheResultsModallyForTheDefaults()
        Dim labels = ResultLabels(Function(results)
                                      Assert.True(results.Modal)
                                      Assert.Same(main, results.Owner)
                                      Return {results.nomDiaRes.Text, results.scheRes.Text, results.matRes.Text, results.outDiaRes.Text, results.inDiaRes.Text, results.thickRes.Text, results.weightRes.Text}
                                  End Function)
        Assert.Equal({resultForm.DefInstance}, seen)
        Assert.Equal({"6 in", "40", "Steel", "6.625000 in", "6.065000 in", "0.280000 in", "18.974100 lb/ft"}, labels)
    End Sub

    <Fact>
    Public Sub CalculateConvertsUnitsAndWeighsTheMaterial()
        ' 2 in schedule 80: outside 2.375 in, wall 0.218 in, 5.022 lb/ft of steel.
        ' In mm: 2.375 x 25.4 = 60.325, 0.218 x 25.4 = 5.5372, inside 60.325 - 2 x 5.5372 = 49.2506.
        ' Outside surface pi x 2.375 x 0.0254 = 0.189517 m^2/m, inside pi x 1.939 x 0.0254 = 0.154725.
        ' Aluminium weighs 0.35 of steel: 5.022 x 0.35 x 0.4535924 / 0.3048 = 2.615746 kg/m.
        Dim labels = ResultLabels(Function(results) {results.outDiaRes.Text, results.thickRes.Text, results.inDiaRes.Text, results.outSurfRes.Text, results.inSurfRes.Text, results.weightRes.Text},
                                  "2", "80", "Aluminium", "mm", "m^2", "m", "kg", "m")
        Assert.Equal({"60.325000 mm", "5.537200 mm", "49.250600 mm", "0.189517 m^2/m", "0.154725 m^2/m", "2.615746 kg/m"}, labels)
    End Sub

    <Fact>
    Public Sub ThreeInchStandardHasTheSchedule40Wall()
        Dim labels = ResultLabels(Function(results) {results.thickRes.Text, results.weightRes.Text}, "3", "STD")
        Assert.Equal({resultForm.DefInstance}, seen)
        Assert.Equal({"0.216000 in", "7.575800 lb/ft"}, labels)
    End Sub

    <Fact>
    Public Sub CalculateWritesNumbersInTheUsersCulture()
        Dim labels As String() = Nothing
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            labels = ResultLabels(Function(results) {results.outDiaRes.Text, results.inDiaRes.Text, results.thickRes.Text, results.weightRes.Text})
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
        Assert.Equal({"6,625000 in", "6,065000 in", "0,280000 in", "18,974100 lb/ft"}, labels)
    End Sub

    <Fact>
    Public Sub SizeAndScheduleWithNoWallShowTheMismatchWindow()
        Dim mismatch = errorForm.DefInstance
        Dim message As String = Nothing
        Calculate(Sub(window)
                      Assert.True(window.Modal)
                      Assert.Same(main, window.Owner)
                      message = mismatch.errorLabel.Text
                      window.Close()
                  End Sub, "1/8", "5S")
        Assert.Equal({mismatch}, seen)
        Assert.Equal("Diameter & Schedule Mismatch", mismatch.Text)
        Assert.Equal("Schedule 5S is non-standard for 1/8 inch pipe.", message)
    End Sub

    <Fact>
    Public Sub EachExitButtonClosesItsWindow()
        Dim pressExit = Sub(window As Object) window.exitButton.PerformClick()
        Calculate(pressExit)
        Calculate(pressExit, "1/8", "5S")
        Assert.Equal({resultForm.DefInstance, errorForm.DefInstance}, seen.ToArray())
        Assert.Empty(leftOpen)
        main.exitButton.PerformClick()
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub ResetRestoresEveryDefault()
        main.Show()
        For Each list In Lists(main)
            list.SelectedIndex = list.Items.Count - 1
        Next
        main.resetButton.PerformClick()
        AssertDefaults(main)
    End Sub

    <Fact>
    Public Sub AboutUsShowsTheNameAndVersion()
        main.Show()
        Dim title As String = Nothing, text As String = Nothing
        ' Mono's message box keeps its text in the field msgbox_text.
        Watch(AddressOf main.aboutButton.PerformClick,
              Sub(box)
                  title = box.Text
                  text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                  box.Close()
              End Sub)
        Assert.Equal("About Us", title)
        Assert.Equal("Pipe Properties version " & GetType(pipePropertyReport).Assembly.GetName().Version.ToString(), text)
    End Sub
End Class
