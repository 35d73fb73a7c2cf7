''' <summary>
''' Checks the planner form through its real controls. Each fact opens a new Form1, adds cameras or
''' presses buttons through the Driver helpers, and then reads the results from three grids.
''' DataGrid1 holds the cells, and a cell is lit when its button is yellow. DataGrid2 holds the
''' cameras, and DataGrid3 holds the experiment results. Dialogs are answered by ClickAndAnswer, so
''' each click that opens a MsgBox or InputBox has to go through it.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' These are the 13 cells lit by a Camera 360 at X 2, Y 3 with range 6: a diamond of 1, 3, 5, 3
    ''' and 1 cells around b32. They are listed in name order to match Lit.
    ''' </summary>
    Private Shared ReadOnly Diamond32 As String() =
        {"b12", "b21", "b22", "b23", "b30", "b31", "b32", "b33", "b34", "b41", "b42", "b43", "b52"}

    <Fact>
    Public Sub LoadListsTheHundredCellsBlackWithTheirTwoDigitIDs()
        Using form = Shown(Of Form1)()
            Assert.Equal(100, Rows(form, "DataGrid1").Count())
            For Each row In Rows(form, "DataGrid1")
                Dim cell = CType(row("Obj"), Button)
                ' A cell's ID is the two digits of its name read as a number, so b05 has ID 5 and
                ' b32 has ID 32.
                Assert.Equal(CInt(cell.Name.Substring(1)), CInt(row("ID")))
                Assert.Equal(Color.Black, cell.BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AddLightsADiamondAroundTheCameraAndNumbersTheCameras()
        Using form = Shown(Of Form1)()
            AddCamera(form, "Camera 360", "", "3")
            AddCamera(form, "Camera 360", "2", "x")
            Find(form, "txtMenzil360").Text = ""
            AddCamera(form, "Camera 360", 2, 3)
            ' The blank X, the non-numeric Y and the blank range each light nothing, and this one
            ' assertion covers all three attempts.
            Assert.Empty(Lit(form))
            Find(form, "txtMenzil360").Text = "6"
            AddCamera(form, "Camera 360", 2, 3)
            Assert.Equal(Diamond32, Lit(form))
            Assert.Equal({1}, CameraIDs(form))
            ' Trim allows for a space before the camera ID in the cell's camera list.
            Assert.Equal("1", Trim(Rows(form, "DataGrid1").First(Function(r) CInt(r("ID")) = 32)("Kameralar")))
            ' IDs count up from 1 in the order cameras are added.
            AddCamera(form, "Camera 360", 7, 7)
            Assert.Equal({1, 2}, CameraIDs(form))
        End Using
    End Sub

    ' Range90 5 from column 2, row 3: each type walks its own quadrant, clipped at the grid's edge
    ' and trimmed at the far corner. X grows toward column 9 and Y toward row 0.
    <Theory>
    <InlineData("Camera 90++", 19, "b05")>
    <InlineData("Camera 90+-", 22, "b74")>
    <InlineData("Camera 90-+", 12, "b00")>
    <InlineData("Camera 90--", 15, "b70")>
    Public Sub EachQuadrantCameraLightsItsOwnQuadrant(type As String, count As Integer, farCell As String)
        Using form = Shown(Of Form1)()
            ' The camera's own cell b32 is always lit. The counts differ between types because the
            ' edge clips each quadrant by a different amount.
            AddCamera(form, type, 2, 3)
            Dim cells = Lit(form)
            Assert.Equal(count, cells.Length)
            Assert.Contains("b32", cells)
            Assert.Contains(farCell, cells)
        End Using
    End Sub

    <Fact>
    Public Sub ResetBlacksTheGridAndRestartsCameraIDs()
        Using form = Shown(Of Form1)()
            AddCamera(form, "Camera 360", 2, 3)
            AddCamera(form, "Camera 360", 7, 7)
            ' The shared check also adds a camera after Reset and expects it to get ID 1.
            AssertResetRestoresTheLoadedState(form)
        End Using
    End Sub

    <Fact>
    Public Sub CheckIsOkOnlyWhenEveryCellIsCovered()
        Using form = Shown(Of Form1)()
            AddCamera(form, "Camera 360", 2, 3)
            ' Button1 runs the coverage check, and one camera leaves cells uncovered. Button2 then
            ' covers all 100 cells.
            Assert.Equal("not ok", ClickAndAnswer(form, "Button1"))
            Click(form, "Button2")
            Assert.Equal("Check is ok", ClickAndAnswer(form, "Button1"))
            ' The walk stops on the last cell; that cell's own value still decides.
            Rows(form, "DataGrid1").Last()("Kameralar") = ""
            Assert.Equal("not ok", ClickAndAnswer(form, "Button1"))
        End Using
    End Sub

    <Fact>
    Public Sub AutoCameraAddPlacesAllFiveHundredCamerasInListOrder()
        Using form = Shown(Of Form1)()
            Click(form, "Button2")
            ' Auto add places a fixed list, so camera 138 is always a Camera 90++ at X 3, Y 7.
            Assert.Equal(Enumerable.Range(1, 500), CameraIDs(form))
            Dim camera = Rows(form, "DataGrid2").First(Function(r) CInt(r("ID")) = 138)
            Assert.Equal({"Camera 90++", "3", "7"}, {camera("KameraTipi"), CStr(camera("X")), CStr(camera("Y"))})
            Assert.Equal(100, Lit(form).Length)
        End Using
    End Sub

    <Fact>
    Public Sub CloseTakesTheCameraOffItsCellsAndBlacksCellsLeftUncovered()
        Using form = Shown(Of Form1)()
            AddCamera(form, "Camera 360", 2, 3)
            ' The two diamonds centered on b32 and b33 share 8 cells, so together they light 13 +
            ' 13 - 8 = 18 cells.
            AddCamera(form, "Camera 360", 3, 3)
            ' An empty box or an ID with no camera closes nothing.
            For Each id In {"", "9"}
                Find(form, "TextBox4").Text = id
                Click(form, "BtnRemove")
            Next
            Assert.Equal(18, Lit(form).Length)
            Find(form, "TextBox4").Text = "1"
            Click(form, "BtnRemove")
            ' Only camera 2's diamond around b33 stays lit.
            Assert.Equal({"b13", "b22", "b23", "b24", "b31", "b32", "b33", "b34", "b35", "b42", "b43", "b44", "b53"}, Lit(form))
            Assert.Equal("2", Rows(form, "DataGrid1").First(Function(r) CInt(r("ID")) = 32)("Kameralar"))
            ' The closed camera keeps its row in DataGrid2, but its list of seen cells becomes
            ' empty.
            Assert.Equal({"", "2"}, Rows(form, "DataGrid2").Select(Function(r) If(CStr(r("GorduguNoktalar")) = "", "", CStr(r("ID")))))
        End Using
    End Sub

    <Fact>
    Public Sub CloseRemovesOnlyTheWholeID()
        Using form = Shown(Of Form1)()
            Click(form, "Button2")
            Find(form, "TextBox4").Text = "1"
            Click(form, "BtnRemove")
            ' Cell 0's camera list is split on spaces, so the assertions compare whole IDs.
            ' Removing ID 1 must leave 11 in place.
            Dim onFirstCell = Split(CStr(Rows(form, "DataGrid1").First(Function(r) CInt(r("ID")) = 0)("Kameralar")), " ")
            Assert.DoesNotContain("1", onFirstCell)
            Assert.Contains("11", onFirstCell)
        End Using
    End Sub

    <Fact>
    Public Sub AutoAddRemoveClosesCamerasWhileCoverageHoldsAndListsEachResult()
        Using form = Shown(Of Form1)()
            ' A blank Eps, or a blank answer as Cancel gives, runs no experiment.
            Find(form, "txtEps").Text = ""
            Click(form, "Button3")
            Find(form, "txtEps").Text = "30"
            ClickAndAnswer(form, "Button3", "")
            Assert.Empty(Rows(form, "DataGrid3"))
            ' Answering 2 to the prompt runs two experiments, numbered 1 and 2 in DataGrid3.
            Assert.Equal("experiment count ?", ClickAndAnswer(form, "Button3", "2"))
            Dim results = Rows(form, "DataGrid3").ToArray()
            Assert.Equal({1, 2}, results.Select(Function(r) CInt(r("ResultID"))))
            Dim open = Rows(form, "DataGrid2").Where(Function(r) CStr(r("GorduguNoktalar")) <> "").Select(Function(r) r("ID") & "-")
            ' The last result lists the cameras still open on the form, each followed by "-", in
            ' DataGrid2 order.
            Assert.Equal(String.Concat(open), results(1)("Cameras"))
            Assert.InRange(CInt(results(1)("CameraCount")), 1, 499)
            Assert.Equal(open.Count(), CInt(results(1)("CameraCount")))
            Assert.Equal(100, Lit(form).Length)
            Dim progress = CType(Find(form, "ProgressBar1"), ProgressBar)
            ' The expected 60 equals Eps 30 times 2 experiments.
            Assert.Equal({60, 60}, {progress.Maximum, progress.Value})
        End Using
    End Sub

    ' Auto Close is hidden on the form; it is shown here as a user would need it.
    <Fact>
    Public Sub AutoCloseTriesRandomIDsAndListsEveryCameraStillOpen()
        Using form = Shown(Of Form1)()
            AddCamera(form, "Camera 360", 2, 3)
            AddCamera(form, "Camera 360", 3, 3)
            Find(form, "Button5").Visible = True
            Find(form, "txtEps").Text = ""
            ' A blank Eps opens no dialog, so a plain click is enough here.
            Click(form, "Button5")
            Find(form, "txtEps").Text = "20"
            ' Each camera sees a cell the other does not, so neither closes, and IDs 3 to 500 have
            ' no camera.
            Assert.Equal("1-2-", ClickAndAnswer(form, "Button5"))
            ' Both diamonds stay, still lighting 18 cells.
            Assert.Equal(18, Lit(form).Length)
        End Using
    End Sub
End Class
