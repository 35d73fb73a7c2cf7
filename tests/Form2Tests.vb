''' <summary>
''' Checks the floor-plan form with the same Driver helpers. Here a camera lights every cell within
''' 4 steps of its own cell, and the grid's edges clip that set.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub AddLightsTheCellsBesideTheCameraAndNumbersTheCameras()
        Using form = Shown(Of Form2)()
            AddCamera(form, "Camera 360", "", "0")
            AddCamera(form, "Camera 360", "0", "x")
            Assert.Empty(Lit(form))
            AddCamera(form, "Camera 360", 0, 0)
            Dim cells = Lit(form)
            ' In the corner b00 only one quadrant fits, so 1 + 2 + 3 + 4 + 5 = 15 cells are lit.
            ' b90 is 9 steps away and stays dark.
            Assert.Equal(15, cells.Length)
            Assert.Contains("b00", cells)
            Assert.Contains("b04", cells)
            Assert.Contains("b40", cells)
            Assert.DoesNotContain("b90", cells)
            AddCamera(form, "Camera 360", 0, 0)
            Assert.Equal({1, 2}, CameraIDs(form))
            ' Each ID in a cell's camera list is preceded by a space, in the order the cameras
            ' were added.
            Assert.Equal(" 1 2", Rows(form, "DataGrid1").First(Function(r) CType(r("Obj"), Button).Name = "b13")("Kameralar"))
        End Using
        ' Away from the edges a 360 camera sees every cell within 4 steps, on both sides.
        Using form = Shown(Of Form2)()
            AddCamera(form, "Camera 360", 4, 4)
            ' Away from the edges the full diamond holds 1 + 3 + 5 + 7 + 9 + 7 + 5 + 3 + 1 = 41
            ' cells.
            Assert.Equal(41, Lit(form).Length)
            Assert.Subset(Lit(form).ToHashSet(), New HashSet(Of String) From {"b40", "b48", "b04", "b84"})
        End Using
    End Sub

    <Fact>
    Public Sub ResetBlacksTheGridAndRestartsCameraIDs()
        Using form = Shown(Of Form2)()
            AddCamera(form, "Camera 360", 4, 4)
            AddCamera(form, "Camera 90--", 2, 7)
            AssertResetRestoresTheLoadedState(form)
        End Using
    End Sub

    ' From row 4, column 4 each type walks five rows and five columns, toward the two far cells.
    <Theory>
    <InlineData("Camera 90+-", "b84", "b48")>
    <InlineData("Camera 90++", "b04", "b48")>
    <InlineData("Camera 90--", "b84", "b40")>
    <InlineData("Camera 90-+", "b04", "b40")>
    Public Sub EachQuadrantCameraWalksItsOwnDirection(type As String, rowEnd As String, columnEnd As String)
        Using form = Shown(Of Form2)()
            AddCamera(form, type, 4, 4)
            Dim cells = Lit(form)
            ' One quadrant from b44 gives the same 15 cells as a 360 camera in the corner.
            Assert.Equal(15, cells.Length)
            Assert.Contains(rowEnd, cells)
            Assert.Contains(columnEnd, cells)
        End Using
    End Sub
End Class
