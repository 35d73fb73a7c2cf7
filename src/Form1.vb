' Simulates camera coverage on a 10 by 10 grid of buttons: each placed camera turns the cells it
' reaches yellow and adds its ID to those cells' lists, and a camera may be closed only if no cell
' would be left with no camera. Three DataTables hold the shared state. dtFormControls maps each
' grid cell to its button and the IDs of the cameras covering it. dtTumKameralar holds one row per
' camera with the cells it covers. dtResults collects one summary per experiment. Load must run
' first because it creates the columns. Experiments chain Reset, full placement through
' AddFunction, and repeated CloseCamera checks followed by BtnRemove.
Option Explicit On 

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' One row per grid button: its position from the name, the Button itself, its ID, its own row
    ''' position and Kameralar, a space-separated list of the IDs of the cameras that currently
    ''' cover the cell.
    ''' </summary>
    Private dtFormControls As New DataTable
    ''' <summary>
    ''' One row per placed camera. GorduguNoktalar holds the cells it reaches, and a blank list
    ''' marks the camera as closed; rows are only removed by Reset.
    ''' </summary>
    Private dtTumKameralar As New DataTable
    ''' <summary>
    ''' One row per experiment run by Button3; Reset does not clear it, so results from several runs
    ''' stack up.
    ''' </summary>
    Private dtResults As New DataTable

    ''' <summary>
    ''' Columns are added only here, while Reset only clears rows, so every other handler depends on
    ''' this having run.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Use for DataGrid3 for results
        dtResults.Columns.Add("ResultID", System.Type.GetType("System.Int16"))
        dtResults.Columns.Add("Cameras", System.Type.GetType("System.String"))
        dtResults.Columns.Add("CameraCount", System.Type.GetType("System.Int16"))

        DataGrid3.DataSource = dtResults


        'DataSource for DataGrid1
        dtFormControls.Columns.Add("X", System.Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Y", System.Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Obj", System.Type.GetType("System.Object"))
        dtFormControls.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("DatatableID", System.Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Kameralar", System.Type.GetType("System.String"))

        Dim i As Integer
        ' Only the form's direct children are scanned; a button placed inside a container control
        ' would not join the grid.
        Dim cc As Integer = Me.Controls.Count - 1
        Dim controlname As String
        Dim tempButton As Button
        Dim drFormControl As DataRow

        Dim rowCounter As Integer = 0

        For i = 0 To cc
            controlname = Me.Controls(i).Name

            ' Mid is 1-based and this comparison is case-sensitive, so Button1 or BtnRemove are
            ' not picked up; any control whose name starts with a lowercase b must be a Button
            ' named b plus two digits, or the CType or the CInt below throws.
            If Mid(controlname, 1, 1) = "b" Then
                tempButton = CType(Me.Controls(i), Button)
                drFormControl = dtFormControls.NewRow
                ' For a button named b37 this stores X = 3 and Y = 7, and the ID below becomes 37;
                ' AddFunction looks cells up as cellY * 10 + cellX, so the name's second character
                ' plays the row and the third the column.
                drFormControl.Item(0) = Mid(controlname, 2, 1)
                drFormControl.Item(1) = Mid(controlname, 3, 1)
                drFormControl.Item(2) = tempButton
                ' A black, blank button means no camera covers that cell.
                tempButton.Text = ""
                tempButton.ForeColor = Color.Black
                tempButton.BackColor = Color.Black
                drFormControl.Item(3) = CInt(drFormControl.Item(0)) * 10 + CInt(drFormControl.Item(1))
                ' Rows are appended in order from zero, so DatatableID always equals the row's
                ' position, and AddFunction uses it to index Rows directly after a DataView
                ' lookup.
                drFormControl.Item(4) = rowCounter
                rowCounter = rowCounter + 1
                drFormControl.Item(5) = ""

                dtFormControls.Rows.Add(drFormControl)
            End If

        Next i
        DataGrid1.DataSource = dtFormControls

        'Datasource fir DataGrid2
        dtTumKameralar.Columns.Add("X", System.Type.GetType("System.Int16"))
        dtTumKameralar.Columns.Add("Y", System.Type.GetType("System.Int16"))
        dtTumKameralar.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dtTumKameralar.Columns.Add("KameraTipi", System.Type.GetType("System.String"))
        dtTumKameralar.Columns.Add("GorduguNoktalar", System.Type.GetType("System.String"))

    End Sub

    ''' <summary>
    ''' Rebuilds the grid rows exactly as Load does and blackens every button; clearing
    ''' dtTumKameralar also makes camera IDs start again at 1.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetFunction.Click

        dtFormControls.Clear()
        dtTumKameralar.Clear()

        Dim i As Integer
        Dim cc As Integer = Me.Controls.Count - 1
        Dim controlname As String
        Dim tempButton As Button
        Dim drFormControl As DataRow

        Dim rowCounter As Integer = 0

        For i = 0 To cc
            controlname = Me.Controls(i).Name

            If Mid(controlname, 1, 1) = "b" Then
                tempButton = CType(Me.Controls(i), Button)
                drFormControl = dtFormControls.NewRow
                drFormControl.Item(0) = Mid(controlname, 2, 1)
                drFormControl.Item(1) = Mid(controlname, 3, 1)
                drFormControl.Item(2) = tempButton
                tempButton.Text = ""
                tempButton.ForeColor = Color.Black
                tempButton.BackColor = Color.Black
                drFormControl.Item(3) = CInt(drFormControl.Item(0)) * 10 + CInt(drFormControl.Item(1))
                drFormControl.Item(4) = rowCounter
                rowCounter = rowCounter + 1
                drFormControl.Item(5) = ""

                dtFormControls.Rows.Add(drFormControl)
            End If

        Next


    End Sub

    ''' <summary>
    ''' Only the If block whose text matches ComboBox1 runs, so any other text adds nothing. The
    ''' chosen block takes the next camera ID and walks the reachable cells, turning each one yellow
    ''' and adding the ID to its Kameralar. It stores the reached cell IDs on the new camera row,
    ''' which is added only after the walk.
    ''' </summary>
    Private Sub AddFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFunction.Click
        Dim tempString, tempString2 As String
        Dim tempDV, tempDv2 As DataView
        Dim drTumKameralar As DataRow

        Dim tempButton As Button
        Dim offsetX As Integer
        Dim rowIndex As Integer
        Dim cameraID, offsetY As Integer
        Dim cellX, cellY, cellID As Integer
        Dim cameraCoordinateX, cameraCoordinateY As Integer

        Dim radius360, radius90, radius360div2 As Integer
        ' An empty or non-numeric range, Column or Row adds nothing.
        If Not IsNumeric(txtMenzil90.Text) Or Not IsNumeric(txtMenzil360.Text) _
        Or Not IsNumeric(TextBox1.Text) Or Not IsNumeric(TextBox2.Text) Then Exit Sub
        ' The range counts the camera's own cell, so the largest offset is one less: a range of 3
        ' gives offsets 0 to 2.
        radius90 = CInt(txtMenzil90.Text) - 1
        radius360 = CInt(txtMenzil360.Text) - 1
        ' The / operator yields a Double, and storing it in an Integer rounds half to even: range
        ' 4 gives 1.5 and then 2, range 6 gives 2.5 and then 2, and range 2 gives 0.5 and then 0.
        radius360div2 = radius360 / 2

        'Camera Type 360
        If ComboBox1.Text = "Camera 360" Then
            ' A coordinate outside 0 to 9 stops the loops before any cell is reached, so the
            ' camera row is still added but with an empty cell list.
            cameraCoordinateX = CInt(TextBox1.Text) 'x
            cameraCoordinateY = CInt(TextBox2.Text) 'y
            offsetX = 0

            ' Sorting by ID descending puts the largest ID first, so the new ID is max + 1, or 1
            ' on an empty table; closed cameras keep their rows, so IDs are not reused until
            ' Reset.
            tempDv2 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If tempDv2.Count = 0 Then
                cameraID = 1
            Else
                cameraID = tempDv2.Item(0)(2) + 1
            End If

            drTumKameralar = dtTumKameralar.NewRow

            drTumKameralar.Item(0) = cameraCoordinateX
            drTumKameralar.Item(1) = cameraCoordinateY
            drTumKameralar.Item(2) = cameraID
            drTumKameralar.Item(3) = ComboBox1.Text
            tempString = ""

            ' First of four quadrant sweeps for the 360 type, with X and Y both rising. Each sweep
            ' starts at offset 0, so cells on the camera's row and column are visited by more than
            ' one sweep. A sweep stops at the grid edge or at the radius, whichever comes first.
            Do While offsetX + cameraCoordinateX <= 9 _
            And offsetX <= radius360div2 _
            And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While offsetY <= radius360div2 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    ' And binds tighter than Or, so this drops cells where (offsetX >= r - 1 and
                    ' offsetY = r) or (offsetX = r and offsetY = r - 1). With r = 2 it drops
                    ' (1,2), (2,2) and (2,1), keeping 6 of 9 cells; with r = 1 only (0,0) is left;
                    ' with r = 0 even (0,0) is dropped, so the camera covers nothing.
                    If Not (offsetX >= radius360div2 - 1 _
                    And offsetY = radius360div2 _
                    Or offsetX = radius360div2 _
                    And offsetY = radius360div2 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX

                        ' Each ID from 0 to 99 that the loops can reach needs a grid row, or
                        ' Item(0) below throws.
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)

                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        ' No duplicate check is needed here, since this first sweep visits each
                        ' cell once and this camera's ID is brand new.
                        dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        ' Cells on the axes are appended again by the later sweeps, so the
                        ' camera's own cell can appear four times; readers only test whether this
                        ' list is blank.
                        tempString += " " & cellID
                    End If
                    offsetY = offsetY + 1


                Loop
                offsetX = offsetX + 1

            Loop
            offsetX = 0
            offsetY = 0
            ' Second sweep, X falling and Y rising; Math.Abs keeps the radius test valid as
            ' offsetX goes negative.
            Do While offsetX + cameraCoordinateX <= 9 _
            And Math.Abs(offsetX) <= radius360div2 _
                And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius360div2 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius360div2 - 1 _
                    And Math.Abs(offsetY) = radius360div2 _
                    Or Math.Abs(offsetX) = radius360div2 _
                    And Math.Abs(offsetY) = radius360div2 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)
                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        ' Padding both sides makes the search match whole entries only: " 1 " is
                        ' not found in "  12 ". This sweep revisits axis cells, and a listed-twice
                        ' ID would survive BtnRemove, because Replace on "  3 3 " leaves "3".
                        tempString2 = " " & dtFormControls.Rows(rowIndex).Item(5) & " "
                        If tempString2.IndexOf(" " & cameraID & " ") = -1 Then
                            dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        End If
                        tempString += " " & cellID
                    End If
                    offsetY = offsetY + 1


                Loop
                offsetX = offsetX - 1

            Loop

            offsetX = 0
            offsetY = 0
            ' Third sweep, X rising and Y falling, with the same duplicate check.
            Do While offsetX + cameraCoordinateX <= 9 _
            And offsetX <= radius360div2 _
            And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius360div2 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius360div2 - 1 _
                    And Math.Abs(offsetY) = radius360div2 _
                    Or Math.Abs(offsetX) = radius360div2 _
                    And Math.Abs(offsetY) = radius360div2 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)
                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        tempString2 = " " & dtFormControls.Rows(rowIndex).Item(5) & " "
                        If tempString2.IndexOf(" " & cameraID & " ") = -1 Then
                            dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        End If

                        tempString += " " & cellID
                    End If
                    offsetY = offsetY - 1


                Loop
                offsetX = offsetX + 1

            Loop

            offsetX = 0
            offsetY = 0
            ' Fourth sweep, both offsets falling.
            Do While offsetX + cameraCoordinateX <= 9 _
            And Math.Abs(offsetX) <= radius360div2 _
                And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius360div2 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius360div2 - 1 _
                    And Math.Abs(offsetY) = radius360div2 _
                    Or Math.Abs(offsetX) = radius360div2 _
                    And Math.Abs(offsetY) = radius360div2 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)
                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        tempString2 = " " & dtFormControls.Rows(rowIndex).Item(5) & " "
                        If tempString2.IndexOf(" " & cameraID & " ") = -1 Then
                            dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        End If

                        tempString += " " & cellID
                    End If
                    offsetY = offsetY - 1


                Loop
                offsetX = offsetX - 1

            Loop
            ' The row is added only after the sweeps, so the next camera's max-ID lookup sees it.
            drTumKameralar.Item(4) = tempString
            dtTumKameralar.Rows.Add(drTumKameralar)
        End If


        'Camera Type 90+-

        If ComboBox1.Text = "Camera 90+-" Then
            ' The four 90 types each walk a single quadrant with the full radius90, not the halved
            ' 360 radius; they differ only in the sign each offset steps by.
            cameraCoordinateX = CInt(TextBox1.Text) 'x
            cameraCoordinateY = CInt(TextBox2.Text) 'y
            ' Example with range 3 at (0,0): radius90 is 2, and the walk lists " 0 10 20 1 11 2",
            ' skipping (1,2), (2,1) and (2,2).
            offsetX = 0

            tempDv2 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If tempDv2.Count = 0 Then
                cameraID = 1
            Else
                cameraID = tempDv2.Item(0)(2) + 1
            End If

            drTumKameralar = dtTumKameralar.NewRow

            drTumKameralar.Item(0) = cameraCoordinateX
            drTumKameralar.Item(1) = cameraCoordinateY
            drTumKameralar.Item(2) = cameraID
            drTumKameralar.Item(3) = ComboBox1.Text
            tempString = ""

            ' The sign pair follows the axis labels on the form: the first sign is X (+ toward
            ' column 9), the second is Y (+ toward row 0). Rows grow toward the "-" label, so this
            ' "+-" camera walks offsetY upward.
            Do While offsetX + cameraCoordinateX <= 9 _
            And offsetX <= radius90 _
            And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While offsetY <= radius90 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (offsetX >= radius90 - 1 _
                    And offsetY = radius90 _
                    Or offsetX = radius90 _
                    And offsetY = radius90 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)

                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        ' A single quadrant visits each cell once, so the ID is appended without
                        ' the padded check the 360 sweeps need.
                        dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        tempString += " " & cellID

                    End If
                    offsetY = offsetY + 1


                Loop
                offsetX = offsetX + 1

            Loop
            drTumKameralar.Item(4) = tempString
            dtTumKameralar.Rows.Add(drTumKameralar)
        End If

        'Camera Type 90--
        If ComboBox1.Text = "Camera 90--" Then
            cameraCoordinateX = CInt(TextBox1.Text) 'x
            cameraCoordinateY = CInt(TextBox2.Text) 'y
            offsetX = 0

            tempDv2 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If tempDv2.Count = 0 Then
                cameraID = 1
            Else
                cameraID = tempDv2.Item(0)(2) + 1
            End If

            drTumKameralar = dtTumKameralar.NewRow

            drTumKameralar.Item(0) = cameraCoordinateX
            drTumKameralar.Item(1) = cameraCoordinateY
            drTumKameralar.Item(2) = cameraID
            drTumKameralar.Item(3) = ComboBox1.Text
            tempString = ""

            ' Offset X steps down and offset Y steps up.
            Do While offsetX + cameraCoordinateX <= 9 _
            And Math.Abs(offsetX) <= radius90 _
              And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius90 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius90 - 1 _
                    And Math.Abs(offsetY) = radius90 _
                    Or Math.Abs(offsetX) = radius90 _
                    And Math.Abs(offsetY) = radius90 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)
                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        tempString += " " & cellID
                    End If
                    offsetY = offsetY + 1


                Loop
                offsetX = offsetX - 1

            Loop
            drTumKameralar.Item(4) = tempString
            dtTumKameralar.Rows.Add(drTumKameralar)
        End If


        'Camera Type 90++
        If ComboBox1.Text = "Camera 90++" Then
            cameraCoordinateX = CInt(TextBox1.Text) 'x
            cameraCoordinateY = CInt(TextBox2.Text) 'y
            offsetX = 0

            tempDv2 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If tempDv2.Count = 0 Then
                cameraID = 1
            Else
                cameraID = tempDv2.Item(0)(2) + 1
            End If

            drTumKameralar = dtTumKameralar.NewRow

            drTumKameralar.Item(0) = cameraCoordinateX
            drTumKameralar.Item(1) = cameraCoordinateY
            drTumKameralar.Item(2) = cameraID
            drTumKameralar.Item(3) = ComboBox1.Text
            tempString = ""

            ' Offset X steps up and offset Y steps down.
            Do While offsetX + cameraCoordinateX <= 9 _
            And offsetX <= radius90 _
            And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius90 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius90 - 1 _
                    And Math.Abs(offsetY) = radius90 _
                    Or Math.Abs(offsetX) = radius90 _
                    And Math.Abs(offsetY) = radius90 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)
                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        tempString += " " & cellID
                    End If
                    offsetY = offsetY - 1


                Loop
                offsetX = offsetX + 1

            Loop
            drTumKameralar.Item(4) = tempString

            dtTumKameralar.Rows.Add(drTumKameralar)
        End If


        'Camera Type 90-+
        If ComboBox1.Text = "Camera 90-+" Then
            cameraCoordinateX = CInt(TextBox1.Text) 'x
            cameraCoordinateY = CInt(TextBox2.Text) 'y
            offsetX = 0

            tempDv2 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If tempDv2.Count = 0 Then
                cameraID = 1
            Else
                cameraID = tempDv2.Item(0)(2) + 1
            End If

            drTumKameralar = dtTumKameralar.NewRow

            drTumKameralar.Item(0) = cameraCoordinateX
            drTumKameralar.Item(1) = cameraCoordinateY
            drTumKameralar.Item(2) = cameraID
            drTumKameralar.Item(3) = ComboBox1.Text
            tempString = ""

            ' Both offsets step down.
            Do While offsetX + cameraCoordinateX <= 9 _
            And Math.Abs(offsetX) <= radius90 _
            And offsetX + cameraCoordinateX >= 0
                offsetY = 0
                Do While Math.Abs(offsetY) <= radius90 _
                And offsetY + cameraCoordinateY <= 9 _
                And offsetY + cameraCoordinateY >= 0
                    If Not (Math.Abs(offsetX) >= radius90 - 1 _
                    And Math.Abs(offsetY) = radius90 _
                    Or Math.Abs(offsetX) = radius90 _
                    And Math.Abs(offsetY) = radius90 - 1) Then
                        cellX = offsetX + cameraCoordinateX
                        cellY = offsetY + cameraCoordinateY
                        cellID = cellY * 10 + cellX
                        tempDV = New DataView(dtFormControls, "ID=" & cellID, "", DataViewRowState.CurrentRows)

                        tempButton = tempDV.Item(0).Item(2)
                        rowIndex = tempDV.Item(0).Item(4)
                        tempButton.BackColor = Color.Yellow
                        dtFormControls.Rows(rowIndex).Item(5) += " " & cameraID
                        tempString += " " & cellID
                    End If
                    offsetY = offsetY - 1


                Loop
                offsetX = offsetX - 1

            Loop
            drTumKameralar.Item(4) = tempString
            dtTumKameralar.Rows.Add(drTumKameralar)
        End If

        ' Re-assigning the source after each add keeps DataGrid2 bound to the camera table.
        Try
            DataGrid2.DataSource = dtTumKameralar
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Reports whether every grid cell has at least one camera. The loop stops at the first empty
    ''' list or at the last row, so testing row j after it settles both cases: an empty row 5 stops
    ''' it at j = 5 and gives "not ok".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer = dtFormControls.Rows.Count - 1
        Dim j As Integer = 0

        Do While Trim(dtFormControls.Rows(j)("Kameralar")) <> "" And j < i
            j = j + 1
        Loop
        If Trim(dtFormControls.Rows(j)("Kameralar")) <> "" Then
            MsgBox("Check is ok")
        Else
            MsgBox("not ok")
        End If
    End Sub

    ''' <summary>
    ''' Places one camera of each of the first five ComboBox1 items on each of the 100 cells, using
    ''' the current range boxes. If those items are the five camera types and the camera table
    ''' starts empty, IDs run from 1 to 500, matching the random IDs drawn in Button5 and Button3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i, j, k As Integer

        For k = 0 To 4
            ComboBox1.SelectedIndex = k
            For i = 0 To 9
                For j = 0 To 9
                    ' i goes to the X box and j to the Y box; AddFunction reads them back with
                    ' CInt.
                    TextBox1.Text = i
                    TextBox2.Text = j
                    AddFunction_Click(sender, e)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removes the ID in TextBox4 from every cell's list and blackens cells left with none; cells
    ''' still covered stay yellow. It does not test coverage itself, so the random runs call
    ''' CloseCamera first.
    ''' </summary>
    Private Sub BtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemove.Click
        Dim tempDV As DataView
        Dim tempString, paddedID As String
        Dim i As Integer
        Dim cc As Integer = dtFormControls.Rows.Count - 1
        Dim tempButton As Button
        ' An empty or non-numeric ID closes nothing.
        If Not IsNumeric(TextBox4.Text) Then Exit Sub
        For i = 0 To cc

            tempString = dtFormControls.Rows(i)("Kameralar")
            tempString = " " & tempString & " "
            ' Example: the list " 3 7" padded becomes "  3 7 "; replacing " 3 " with " " gives "
            ' 7 ", and trimming stores "7".
            paddedID = " " & TextBox4.Text & " "

            If tempString.IndexOf(paddedID) <> -1 Then
                tempString = Replace(tempString, paddedID, " ")
                tempString = LTrim(tempString)
                tempString = RTrim(tempString)
                If tempString.Length = 0 Then
                    tempButton = dtFormControls.Rows(i)("Obj")
                    tempButton.Text = ""
                    tempButton.ForeColor = Color.Black
                    tempButton.BackColor = Color.Black
                End If
                dtFormControls.Rows(i)("Kameralar") = tempString
            End If
        Next
        ' Clearing the cell list instead of deleting the row marks the camera closed while keeping
        ' its ID taken; the result count reads this field. An ID with no camera row has none to
        ' clear.
        tempDV = New DataView(dtTumKameralar, "ID=" & TextBox4.Text, "", DataViewRowState.CurrentRows)
        If tempDV.Count > 0 Then tempDV.Item(0)("GorduguNoktalar") = ""
    End Sub

    ''' <summary>
    ''' One run of random closures on the current state, ending with a message of the cameras still
    ''' open.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim EPS As Integer
        Dim cameraCount, i, randomID As Integer
        Dim tempString As String

        Randomize()
        ' An empty or non-numeric Eps closes nothing.
        If Not IsNumeric(txtEps.Text) Then Exit Sub
        EPS = CInt(txtEps.Text)

        For i = 1 To EPS
            ' Rnd lies in [0, 1), so this draws 1 to 500. An ID in no list leaves CloseCamera
            ' True, and BtnRemove then changes no cell.
            randomID = CInt(Int(Rnd() * 500) + 1)
            TextBox4.Text = CStr(randomID)
            ' The camera closes only if no cell would lose its last camera.
            If CloseCamera() Then
                BtnRemove_Click(sender, e)
            End If
        Next
        ' Builds a dash-joined list such as "3-17-"; the unset string acts as empty under &.
        cameraCount = dtTumKameralar.Rows.Count - 1
        For i = 0 To cameraCount
            If Trim(dtTumKameralar.Rows(i)("GorduguNoktalar")) <> "" Then
                tempString = tempString & dtTumKameralar.Rows(i)("ID") & "-"
            End If
        Next
        MsgBox(tempString)
    End Sub

    ''' <summary>
    ''' Runs the same removal as BtnRemove on copies, without writing anything, and returns False if
    ''' any cell's list would become empty. It reads the ID from TextBox4, so callers set that box
    ''' first.
    ''' </summary>
    Function CloseCamera() As Boolean
        Dim i As Integer
        Dim cc As Integer = dtFormControls.Rows.Count - 1
        Dim tempString, paddedID As String
        Dim bolOK As Boolean = True

        For i = 0 To cc
            tempString = dtFormControls.Rows(i)("Kameralar")
            tempString = " " & tempString & " "
            paddedID = " " & TextBox4.Text & " "

            If tempString.IndexOf(paddedID) <> -1 Then
                tempString = Replace(tempString, paddedID, " ")
                tempString = LTrim(tempString)
                tempString = RTrim(tempString)

                If tempString.Length = 0 Then
                    bolOK = False
                End If
            End If

        Next
        Return bolOK

    End Function

    ''' <summary>
    ''' Runs the requested number of experiments. Each one rebuilds the grid, places every camera,
    ''' and tries Eps random closures. It then records the IDs and the count of the cameras still
    ''' open as a new row in dtResults.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim EPS As Integer
        Dim cameraCount, i, j, k, randomID, ExperimentCount As Integer
        Dim tempString As String
        Dim drResults As DataRow
        Dim ResultID As Integer

        Dim stepCounter As Integer = 0


        Randomize()
        ' An empty or non-numeric Eps runs no experiment.
        If Not IsNumeric(txtEps.Text) Then Exit Sub
        EPS = CInt(txtEps.Text)
        tempString = InputBox("experiment count ?")
        ' Cancel or blank input returns an empty string, and no experiment runs.
        If Not IsNumeric(tempString) Then Exit Sub
        ExperimentCount = CInt(tempString)
        ' The loop runs from 0, so n experiments give a bound of n - 1.
        ExperimentCount = ExperimentCount - 1

        ' Maximum equals the total number of closure attempts, which stepCounter reaches exactly:
        ' 3 experiments with Eps 100 give 300.
        ProgressBar1.Maximum = (ExperimentCount + 1) * EPS

        For i = 0 To ExperimentCount
            ' Each experiment starts from a fresh grid and a full placement, while dtResults keeps
            ' earlier rows.
            btnReset_Click(sender, e)
            Button2_Click(sender, e)


            For j = 1 To EPS
                stepCounter = stepCounter + 1
                ProgressBar1.Value = stepCounter
                randomID = CInt(Int(Rnd() * 500) + 1)
                TextBox4.Text = CStr(randomID)
                If CloseCamera() Then
                    BtnRemove_Click(sender, e)
                End If
            Next

            cameraCount = dtTumKameralar.Rows.Count - 1
            Dim openCameras As Integer = 0
            tempString = ""
            For k = 0 To cameraCount
                If Trim(dtTumKameralar.Rows(k)("GorduguNoktalar")) <> "" Then
                    tempString = tempString & dtTumKameralar.Rows(k)("ID") & "-"
                    openCameras = openCameras + 1
                End If
            Next
            ' Numbering continues from the rows already present, since Reset never clears
            ' dtResults.
            ResultID = dtResults.Rows.Count + 1
            drResults = dtResults.NewRow

            drResults.Item(0) = ResultID
            drResults.Item(1) = tempString
            drResults.Item(2) = openCameras
            dtResults.Rows.Add(drResults)

        Next

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

End Class
