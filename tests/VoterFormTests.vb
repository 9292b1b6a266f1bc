Public Class VoterFormTests

    ' The sixteen result boxes in the order they are compared: the unregistered women under 30 in
    ' precincts 1-4, the parties, the sexes, registered and unregistered, and the precinct totals.
    Private Shared ReadOnly Boxes As String() = {"precinct1Label", "precinct2Label", "precinct3Label", "precinct4Label",
        "demcountLabel", "repcountLabel", "indepLabel", "undecLabel", "maleLabel", "femLabel", "regLabel", "unregLabel",
        "pre1Label", "pre2Label", "pre3Label", "pre4Label"}

    ' Starts the program through its own entry point, hands the window it opens to act once it is
    ' shown, and tells whether the program ended within twenty seconds.
    Private Shared Function RunProgram(ByVal act As Action(Of Form)) As Boolean
        Dim program As New Thread(Sub()
                                      Dim shown As EventHandler = Nothing
                                      shown = Sub(sender, e)
                                                  RemoveHandler Application.Idle, shown
                                                  act(Application.OpenForms(0))
                                              End Sub
                                      AddHandler Application.Idle, shown
                                      GetType(voterForm).Assembly.EntryPoint.Invoke(Nothing, Nothing)
                                  End Sub)
        program.IsBackground = True
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Return program.Join(20000)
    End Function

    ' Writes lines as voter_stream.txt in a fresh working directory, clicks View twice in the
    ' program's window and returns the sixteen boxes, or throws what View threw.
    Private Shared Function View(ByVal ParamArray lines As String()) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.WriteAllLines(Path.Combine(folder, "voter_stream.txt"), lines)
        Environment.CurrentDirectory = folder
        Dim shown As String = Nothing
        Dim failure As Exception = Nothing
        Assert.True(RunProgram(Sub(window)
                                   Try
                                       CType(window.Controls("viewButton"), Button).PerformClick()
                                       CType(window.Controls("viewButton"), Button).PerformClick()
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   shown = String.Join(" ", Boxes.Select(Function(name) window.Controls(name).Text))
                                   window.Close()
                               End Sub))
        If failure IsNot Nothing Then Throw failure
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensTheVoterRegistryWindow()
        Dim title As String = Nothing, menu As String = Nothing, texts As String() = Nothing
        Assert.True(RunProgram(Sub(window)
                                   title = window.Text
                                   menu = window.Menu.MenuItems(0).Text
                                   texts = window.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
                                   window.Close()
                               End Sub))
        Assert.Equal("Voter Registry", title)
        Assert.Equal("File", menu)
        Assert.Contains("View ", texts)
        Assert.Contains("Democrats", texts)
        Assert.Contains("Total People in:", texts)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Assert.True(RunProgram(Sub(window) window.Menu.MenuItems(0).MenuItems(0).PerformClick()))
    End Sub

    <Fact>
    Public Sub ViewFillsAllSixteenBoxesOnEachClick()
        Assert.Equal("1 1 0 1 3 2 1 1 2 5 3 4 2 2 1 2", View(
            "1", "F", "22", "N", "D",
            "2", "F", "25", "N", "U",
            "3", "M", "61", "Y", "R",
            "4", "F", "24", "N", "I",
            "4", "M", "38", "Y", "D",
            "2", "F", "52", "Y", "D",
            "1", "F", "40", "N", "R"))
    End Sub

    <Fact>
    Public Sub ViewCountsOnlyTheKnownValues()
        ' A lowercase "n" and age 30 are unregistered but not in the top row; precinct 5, sex X and
        ' party Z are counted in none of their boxes.
        Assert.Equal("0 0 1 0 1 1 1 0 0 3 1 3 1 1 1 0", View(
            "1", "F", "20", "n", "D",
            "2", "F", "30", "N", "R",
            "5", "X", "40", "Y", "Z",
            "3", "F", "29", "N", "I"))
    End Sub

    <Fact>
    Public Sub ViewFailsOnAFileEndingBeforeTheAgeLine()
        Assert.Throws(Of ArgumentNullException)(Function() View("1", "F"))
        ' View must still release the file it failed on.
        File.Open("voter_stream.txt", FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
    End Sub

End Class
