''' <summary>
''' Lays out a grid of buttons whose names are "b" plus two digits, and marks the cells each placed
''' camera can see. Form2_Load puts every such button in dtFormControls with its digits, a two-digit
''' ID and its row index, paints it black, and defines the empty camera table. AddFunction_Click
''' reads a row, a column and a mode, then walks the cells within four steps in that mode's shape.
''' It turns them yellow, appends the new camera number to each cell's camera list, and adds one
''' camera row that lists the covered IDs. temizle undoes all of this, and both handlers depend on
''' the tables Form2_Load builds.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' One row per grid button. AddFunction_Click and temizle reach the buttons only through this
    ''' table.
    ''' </summary>
    Dim dtFormControls As New DataTable
    ''' <summary>
    ''' One row per placed camera. temizle empties it.
    ''' </summary>
    Dim dtTumKameralar As New DataTable

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The rest of the form reads and writes these rows by position (0 X, 1 Y, 2 button, 3 ID,
        ' 4 row index, 5 camera list), so reordering these Add calls breaks every indexed access.
        dtFormControls.Columns.Add("X", Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Y", Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Obj", Type.GetType("System.Object"))
        dtFormControls.Columns.Add("ID", Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("DatatableID", Type.GetType("System.Int16"))
        dtFormControls.Columns.Add("Kameralar", Type.GetType("System.String"))
        Dim i As Integer
        Dim lastIndex As Integer = Me.Controls.Count - 1
        Dim rowCounter As Integer = 0
        For i = 0 To lastIndex
            ' Only direct children of the form are scanned. A name's second and third characters
            ' become X and Y, so a button named b23 gets X=2 and Y=3.
            Dim controlname As String = Me.Controls.Item(i).Name
            If Mid(controlname, 1, 1) = "b" Then
                Dim bTemp As Button = DirectCast(Me.Controls.Item(i), Button)
                Dim drTemp As DataRow = dtFormControls.NewRow
                drTemp(0) = Mid(controlname, 2, 1)
                drTemp(1) = Mid(controlname, 3, 1)
                drTemp(2) = bTemp
                ' Every cell starts black. Highlighted cells turn yellow until Reset turns them
                ' back.
                bTemp.Text = ""
                bTemp.ForeColor = Color.Black
                bTemp.BackColor = Color.Black
                ' For b23, X=2 and Y=3, so ID = 3*10+2 = 32. AddFunction rebuilds this with
                ' EkranX*10+EkranY, so both formulas must change together.
                drTemp(3) = (CInt(drTemp(1)) * 10) + CInt(drTemp(0))
                ' Rows are only appended, so DatatableID equals the row's index. AddFunction
                ' relies on this when it writes through Rows(rowIndex).
                drTemp(4) = rowCounter
                rowCounter += 1
                drTemp(5) = ""
                dtFormControls.Rows.Add(drTemp)
            End If
        Next
        ' Bound once here. Later edits to the camera-list cells in AddFunction_Click and temizle
        ' show through this binding.
        DataGrid1.DataSource = dtFormControls
        ''''''''''''''Tum camera noktalar icin satirlar
        dtTumKameralar.Columns.Add("X", Type.GetType("System.Int16"))
        ' Each camera row holds the row and column typed in, the camera number, the mode text and
        ' the space-separated IDs of the cells it covers. All of it is filled by
        ' AddFunction_Click.
        dtTumKameralar.Columns.Add("Y", Type.GetType("System.Int16"))
        dtTumKameralar.Columns.Add("ID", Type.GetType("System.Int16"))
        dtTumKameralar.Columns.Add("KameraTipi", Type.GetType("System.String"))
        dtTumKameralar.Columns.Add("GorduguNoktalar", Type.GetType("System.String"))

    End Sub

    ''' <summary>
    ''' The reset button only delegates, so temizle holds all of the reset logic.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetFunction.Click
        temizle()
    End Sub
    Sub temizle()
        ' Back to the loaded state: every cell black with no camera, and no camera rows, so the
        ' next camera gets ID 1.
        Dim drTemp As DataRow
        For Each drTemp In dtFormControls.Rows
            Dim bTemp As Button = DirectCast(drTemp(2), Button)
            bTemp.Text = ""
            bTemp.BackColor = Color.Black
            drTemp(5) = ""
        Next
        ' Clear removes the rows but keeps the columns, so AddFunction_Click can add cameras again
        ' right away.
        dtTumKameralar.Clear()
    End Sub

    Private Sub AddFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFunction.Click
        Dim rowIndex As Integer
        Dim dv, dv1 As DataView
        Dim IDSearch, EkranX, EkranY, cameraID As Integer
        Dim tmpstr As String
        ' Both hold the reach of four cells. The 360 mode reads rowSayi and the quarter modes read
        ' colSayi, so changing one alone changes only those modes.
        Dim colSayi As Integer = 4
        Dim rowSayi As Integer = 4
        ' An empty or non-numeric X or Y adds nothing.
        If Not IsNumeric(TextBox1.Text) Or Not IsNumeric(TextBox2.Text) Then Exit Sub
        ''''''TUM KAMERA ICIN SATIRLAR

        If ComboBox1.Text = "Camera 360" Then
            ' Exactly one mode block runs, chosen by the exact ComboBox text. Text that matches
            ' none adds no camera, but DataGrid2 is still bound at the end.
            Dim nSatir, nSutun, Iterasyon As Integer
            Iterasyon = 0
            ' TextBox1 becomes EkranY (the button name's second digit) and TextBox2 becomes EkranX
            ' (the third digit). Entering 2 and 3 targets ID 3*10+2 = 32, which is button b23.
            nSatir = CInt(TextBox1.Text)
            nSutun = CInt(TextBox2.Text)
            ' The view is sorted by ID descending. cameraID is 1 with no cameras, otherwise the
            ' highest existing ID plus one.
            dv1 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If dv1.Count = 0 Then
                cameraID = 1
            Else
                cameraID = CInt(dv1.Item(0)(2)) + 1
            End If
            Dim drd As DataRow = dtTumKameralar.NewRow
            drd(0) = nSatir
            drd(1) = nSutun
            drd(2) = cameraID
            drd(3) = ComboBox1.Text
            tmpstr = ""
            ' Walks rows upward from nSatir and, on each row, columns from the leftmost in reach
            ' (never below 0) rightward, with |row offset| + |column offset| <= 4. The bounds keep
            ' both coordinates in 0..9, so the ID lookup always finds a row.
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= rowSayi And Iterasyon + nSatir >= 0
                ' For Iterasyon=1 and nSutun=5 the start is Max(-3,-5) = -3 and the loop runs to
                ' 3, covering columns 2..8. Near the edge, nSutun=1 gives Max(-3,-1) = -1, so the
                ' row starts at column 0.
                Dim VariableY As Integer = System.Math.Max(Iterasyon - rowSayi, -nSutun)
                Do While VariableY <= rowSayi - Iterasyon And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    ' EkranY is the button-name row and EkranX the column. For X=2 and Y=3 this
                    ' gives 3*10+2 = 32, which is button b23.
                    IDSearch = (EkranX * 10) + EkranY
                    ' The filter matches on ID alone. The first match supplies both the button
                    ' and, through its DatatableID, the row whose camera list is extended.
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    ' A cell covered by cameras 1 and 3 ends up as " 1 3". Within one camera, each
                    ' pass visits a given row and column once, so a camera number is never added
                    ' twice to the same cell.
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    ' The covered IDs are collected in visit order. For a camera at 5,5 the list
                    ' starts " 15 25 35" because the first row is walked from column 1.
                    tmpstr += " " + CStr(IDSearch)
                    VariableY += 1
                Loop
                Iterasyon += 1
            Loop

            ' Mirror pass walking rows downward from the row below nSatir, which the first pass
            ' has already walked.
            Iterasyon = -1
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= rowSayi And Iterasyon + nSatir >= 0
                ' Abs folds the negative row offset, so each row below nSatir gets the same column
                ' span as the row the same distance above it.
                Dim VariableY As Integer = System.Math.Max(System.Math.Abs(Iterasyon) - rowSayi, -nSutun)
                Do While System.Math.Abs(VariableY) <= rowSayi - System.Math.Abs(Iterasyon) And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    IDSearch = (EkranX * 10) + EkranY
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    VariableY += 1
                    tmpstr += " " + CStr(IDSearch)
                Loop
                Iterasyon -= 1
            Loop
            ' A camera at 5,5 covers 25 cells in the first pass and 16 in the mirror pass, 41 in
            ' all, which is a diamond of radius 4. A camera at 0,0 covers only the first pass's 15
            ' cells.
            drd(4) = tmpstr
            dtTumKameralar.Rows.Add(drd)
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If ComboBox1.Text = "Camera 90+-" Then
            Dim nSatir, nSutun, Iterasyon As Integer
            Iterasyon = 0
            nSatir = CInt(TextBox1.Text)
            nSutun = CInt(TextBox2.Text)
            ' Same numbering as the 360 branch. Each mode block carries its own copy of this
            ' lookup.
            dv1 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If dv1.Count = 0 Then
                cameraID = 1
            Else
                cameraID = CInt(dv1.Item(0)(2)) + 1
            End If
            Dim dr As DataRow = dtTumKameralar.NewRow
            dr(0) = nSatir
            dr(1) = nSutun
            dr(2) = cameraID
            dr(3) = ComboBox1.Text
            tmpstr = ""
            ' Quarter diamond: the row index grows from nSatir and VariableY starts at 0 and only
            ' grows, so columns run from nSutun toward 9. Row offset plus column offset stays at
            ' most 4, so a camera at 5,5 covers 5+4+3+2+1 = 15 cells, including its own.
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= colSayi And Iterasyon + nSatir >= 0
                Dim VariableY As Integer = 0
                Do While VariableY <= colSayi - Iterasyon And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    IDSearch = (EkranX * 10) + EkranY
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    VariableY += 1
                    tmpstr += " " + CStr(IDSearch)
                Loop

                Iterasyon += 1
            Loop
            dr(4) = tmpstr
            dtTumKameralar.Rows.Add(dr)

        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If ComboBox1.Text = "Camera 90++" Then
            Dim nSatir, nSutun, Iterasyon As Integer
            Iterasyon = 0
            nSatir = CInt(TextBox1.Text)
            nSutun = CInt(TextBox2.Text)
            dv1 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If dv1.Count = 0 Then
                cameraID = 1
            Else
                cameraID = CInt(dv1.Item(0)(2)) + 1
            End If
            Dim drd As DataRow = dtTumKameralar.NewRow
            drd(0) = nSatir
            drd(1) = nSutun
            drd(2) = cameraID
            drd(3) = ComboBox1.Text
            tmpstr = ""
            ' Iterasyon counts down, so rows run from nSatir toward 0 while columns run from
            ' nSutun toward 9. Iterasyon <= colSayi always holds here, so the outer loop ends only
            ' when the row passes below 0. Rows more than four away add no cells because 4 -
            ' Abs(Iterasyon) is then negative.
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= colSayi And Iterasyon + nSatir >= 0
                Dim VariableY As Integer = 0
                Do While System.Math.Abs(VariableY) <= colSayi - System.Math.Abs(Iterasyon) And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    IDSearch = (EkranX * 10) + EkranY
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    VariableY += 1
                    tmpstr += " " + CStr(IDSearch)
                Loop

                Iterasyon -= 1
            Loop
            drd(4) = tmpstr
            dtTumKameralar.Rows.Add(drd)

        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'read matrix x decreasing/ back-
        '            y increasing/ left+
        If ComboBox1.Text = "Camera 90--" Then
            Dim nSatir, nSutun, Iterasyon As Integer
            Iterasyon = 0
            nSatir = CInt(TextBox1.Text)
            nSutun = CInt(TextBox2.Text)
            dv1 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If dv1.Count = 0 Then
                cameraID = 1
            Else
                cameraID = CInt(dv1.Item(0)(2)) + 1
            End If
            Dim drd As DataRow = dtTumKameralar.NewRow
            drd(0) = nSatir
            drd(1) = nSutun
            drd(2) = cameraID
            drd(3) = ComboBox1.Text
            tmpstr = ""
            ' The row index grows from nSatir while VariableY counts down from 0, so columns run
            ' from nSutun toward 0. Abs keeps the column reach at 4 - Iterasyon, so this block
            ' covers the same 15 cells at 5,5 as the other quarter modes.
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= colSayi And Iterasyon + nSatir >= 0
                Dim VariableY As Integer = 0
                Do While System.Math.Abs(VariableY) <= colSayi - Iterasyon And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    IDSearch = (EkranX * 10) + EkranY
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    VariableY -= 1
                    tmpstr += " " + CStr(IDSearch)
                Loop

                Iterasyon += 1
            Loop
            drd(4) = tmpstr
            dtTumKameralar.Rows.Add(drd)

        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'read matrix x decreasing/ back-
        '            y decreasing/ right-
        If ComboBox1.Text = "Camera 90-+" Then
            Dim nSatir, nSutun, Iterasyon As Integer
            Iterasyon = 0
            nSatir = CInt(TextBox1.Text)
            nSutun = CInt(TextBox2.Text)
            dv1 = New DataView(dtTumKameralar, "", "ID Desc", DataViewRowState.CurrentRows)
            If dv1.Count = 0 Then
                cameraID = 1
            Else
                cameraID = CInt(dv1.Item(0)(2)) + 1
            End If
            Dim drd As DataRow = dtTumKameralar.NewRow
            drd(0) = nSatir
            drd(1) = nSutun
            drd(2) = cameraID
            drd(3) = ComboBox1.Text
            tmpstr = ""
            ' Both offsets count down, so rows run toward 0 and columns run toward 0. As in the
            ' 90++ block, the outer loop stops only when the row passes below 0, and rows beyond
            ' four steps add nothing.
            Do While Iterasyon + nSatir <= 9 And Iterasyon <= colSayi And Iterasyon + nSatir >= 0
                Dim VariableY As Integer = 0
                Do While System.Math.Abs(VariableY) <= colSayi - System.Math.Abs(Iterasyon) And VariableY + nSutun <= 9 And VariableY + nSutun >= 0
                    Dim bTempO As Button
                    EkranY = Iterasyon + nSatir
                    EkranX = VariableY + nSutun
                    IDSearch = (EkranX * 10) + EkranY
                    dv = New DataView(dtFormControls, "ID=" & IDSearch, "", DataViewRowState.CurrentRows)
                    bTempO = DirectCast(dv.Item(0)(2), Button)
                    rowIndex = CInt(dv.Item(0)(4))
                    bTempO.BackColor = Color.Yellow
                    dtFormControls.Rows(rowIndex).Item(5) = dtFormControls.Rows(rowIndex).Item(5) + " " + CStr(cameraID)
                    VariableY -= 1
                    tmpstr += " " + CStr(IDSearch)
                Loop

                Iterasyon -= 1
            Loop
            drd(4) = tmpstr
            dtTumKameralar.Rows.Add(drd)

        End If

        ' DataGrid2 is bound here and not in Form2_Load, so the camera table appears in its grid
        ' only after the first click that passes the input check. Any exception from the binding
        ' is caught and ignored.
        Try
            DataGrid2.DataSource = dtTumKameralar
        Catch ex As Exception

        End Try

    End Sub
End Class
