Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents b00 As System.Windows.Forms.Button
    Friend WithEvents b01 As System.Windows.Forms.Button
    Friend WithEvents b02 As System.Windows.Forms.Button
    Friend WithEvents b03 As System.Windows.Forms.Button
    Friend WithEvents b04 As System.Windows.Forms.Button
    Friend WithEvents b05 As System.Windows.Forms.Button
    Friend WithEvents b06 As System.Windows.Forms.Button
    Friend WithEvents b07 As System.Windows.Forms.Button
    Friend WithEvents b08 As System.Windows.Forms.Button
    Friend WithEvents b19 As System.Windows.Forms.Button
    Friend WithEvents b18 As System.Windows.Forms.Button
    Friend WithEvents b17 As System.Windows.Forms.Button
    Friend WithEvents b16 As System.Windows.Forms.Button
    Friend WithEvents b15 As System.Windows.Forms.Button
    Friend WithEvents b14 As System.Windows.Forms.Button
    Friend WithEvents b13 As System.Windows.Forms.Button
    Friend WithEvents b12 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b39 As System.Windows.Forms.Button
    Friend WithEvents b38 As System.Windows.Forms.Button
    Friend WithEvents b37 As System.Windows.Forms.Button
    Friend WithEvents b36 As System.Windows.Forms.Button
    Friend WithEvents b35 As System.Windows.Forms.Button
    Friend WithEvents b34 As System.Windows.Forms.Button
    Friend WithEvents b33 As System.Windows.Forms.Button
    Friend WithEvents b32 As System.Windows.Forms.Button
    Friend WithEvents b31 As System.Windows.Forms.Button
    Friend WithEvents b30 As System.Windows.Forms.Button
    Friend WithEvents b29 As System.Windows.Forms.Button
    Friend WithEvents b28 As System.Windows.Forms.Button
    Friend WithEvents b27 As System.Windows.Forms.Button
    Friend WithEvents b26 As System.Windows.Forms.Button
    Friend WithEvents b25 As System.Windows.Forms.Button
    Friend WithEvents b24 As System.Windows.Forms.Button
    Friend WithEvents b23 As System.Windows.Forms.Button
    Friend WithEvents b22 As System.Windows.Forms.Button
    Friend WithEvents b21 As System.Windows.Forms.Button
    Friend WithEvents b20 As System.Windows.Forms.Button
    Friend WithEvents b79 As System.Windows.Forms.Button
    Friend WithEvents b78 As System.Windows.Forms.Button
    Friend WithEvents b77 As System.Windows.Forms.Button
    Friend WithEvents b76 As System.Windows.Forms.Button
    Friend WithEvents b75 As System.Windows.Forms.Button
    Friend WithEvents b74 As System.Windows.Forms.Button
    Friend WithEvents b73 As System.Windows.Forms.Button
    Friend WithEvents b72 As System.Windows.Forms.Button
    Friend WithEvents b71 As System.Windows.Forms.Button
    Friend WithEvents b70 As System.Windows.Forms.Button
    Friend WithEvents b69 As System.Windows.Forms.Button
    Friend WithEvents b68 As System.Windows.Forms.Button
    Friend WithEvents b67 As System.Windows.Forms.Button
    Friend WithEvents b66 As System.Windows.Forms.Button
    Friend WithEvents b65 As System.Windows.Forms.Button
    Friend WithEvents b64 As System.Windows.Forms.Button
    Friend WithEvents b63 As System.Windows.Forms.Button
    Friend WithEvents b62 As System.Windows.Forms.Button
    Friend WithEvents b61 As System.Windows.Forms.Button
    Friend WithEvents b60 As System.Windows.Forms.Button
    Friend WithEvents b59 As System.Windows.Forms.Button
    Friend WithEvents b58 As System.Windows.Forms.Button
    Friend WithEvents b57 As System.Windows.Forms.Button
    Friend WithEvents b56 As System.Windows.Forms.Button
    Friend WithEvents b55 As System.Windows.Forms.Button
    Friend WithEvents b54 As System.Windows.Forms.Button
    Friend WithEvents b53 As System.Windows.Forms.Button
    Friend WithEvents b52 As System.Windows.Forms.Button
    Friend WithEvents b51 As System.Windows.Forms.Button
    Friend WithEvents b50 As System.Windows.Forms.Button
    Friend WithEvents b49 As System.Windows.Forms.Button
    Friend WithEvents b48 As System.Windows.Forms.Button
    Friend WithEvents b47 As System.Windows.Forms.Button
    Friend WithEvents b46 As System.Windows.Forms.Button
    Friend WithEvents b45 As System.Windows.Forms.Button
    Friend WithEvents b44 As System.Windows.Forms.Button
    Friend WithEvents b43 As System.Windows.Forms.Button
    Friend WithEvents b42 As System.Windows.Forms.Button
    Friend WithEvents b41 As System.Windows.Forms.Button
    Friend WithEvents b40 As System.Windows.Forms.Button
    Friend WithEvents b99 As System.Windows.Forms.Button
    Friend WithEvents b98 As System.Windows.Forms.Button
    Friend WithEvents b97 As System.Windows.Forms.Button
    Friend WithEvents b96 As System.Windows.Forms.Button
    Friend WithEvents b95 As System.Windows.Forms.Button
    Friend WithEvents b94 As System.Windows.Forms.Button
    Friend WithEvents b93 As System.Windows.Forms.Button
    Friend WithEvents b92 As System.Windows.Forms.Button
    Friend WithEvents b91 As System.Windows.Forms.Button
    Friend WithEvents b90 As System.Windows.Forms.Button
    Friend WithEvents b89 As System.Windows.Forms.Button
    Friend WithEvents b88 As System.Windows.Forms.Button
    Friend WithEvents b87 As System.Windows.Forms.Button
    Friend WithEvents b86 As System.Windows.Forms.Button
    Friend WithEvents b85 As System.Windows.Forms.Button
    Friend WithEvents b84 As System.Windows.Forms.Button
    Friend WithEvents b83 As System.Windows.Forms.Button
    Friend WithEvents b82 As System.Windows.Forms.Button
    Friend WithEvents b81 As System.Windows.Forms.Button
    Friend WithEvents b80 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AddFunction As System.Windows.Forms.Button
    Friend WithEvents ResetFunction As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtnRemove As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGrid3 As System.Windows.Forms.DataGrid
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEps As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMenzil360 As System.Windows.Forms.TextBox
    Friend WithEvents txtMenzil90 As System.Windows.Forms.TextBox
    Friend WithEvents b09 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.b00 = New System.Windows.Forms.Button
        Me.b01 = New System.Windows.Forms.Button
        Me.b02 = New System.Windows.Forms.Button
        Me.b03 = New System.Windows.Forms.Button
        Me.b04 = New System.Windows.Forms.Button
        Me.b05 = New System.Windows.Forms.Button
        Me.b06 = New System.Windows.Forms.Button
        Me.b07 = New System.Windows.Forms.Button
        Me.b08 = New System.Windows.Forms.Button
        Me.b19 = New System.Windows.Forms.Button
        Me.b18 = New System.Windows.Forms.Button
        Me.b17 = New System.Windows.Forms.Button
        Me.b16 = New System.Windows.Forms.Button
        Me.b15 = New System.Windows.Forms.Button
        Me.b14 = New System.Windows.Forms.Button
        Me.b13 = New System.Windows.Forms.Button
        Me.b12 = New System.Windows.Forms.Button
        Me.b11 = New System.Windows.Forms.Button
        Me.b10 = New System.Windows.Forms.Button
        Me.b39 = New System.Windows.Forms.Button
        Me.b38 = New System.Windows.Forms.Button
        Me.b37 = New System.Windows.Forms.Button
        Me.b36 = New System.Windows.Forms.Button
        Me.b35 = New System.Windows.Forms.Button
        Me.b34 = New System.Windows.Forms.Button
        Me.b33 = New System.Windows.Forms.Button
        Me.b32 = New System.Windows.Forms.Button
        Me.b31 = New System.Windows.Forms.Button
        Me.b30 = New System.Windows.Forms.Button
        Me.b29 = New System.Windows.Forms.Button
        Me.b28 = New System.Windows.Forms.Button
        Me.b27 = New System.Windows.Forms.Button
        Me.b26 = New System.Windows.Forms.Button
        Me.b25 = New System.Windows.Forms.Button
        Me.b24 = New System.Windows.Forms.Button
        Me.b23 = New System.Windows.Forms.Button
        Me.b22 = New System.Windows.Forms.Button
        Me.b21 = New System.Windows.Forms.Button
        Me.b20 = New System.Windows.Forms.Button
        Me.b79 = New System.Windows.Forms.Button
        Me.b78 = New System.Windows.Forms.Button
        Me.b77 = New System.Windows.Forms.Button
        Me.b76 = New System.Windows.Forms.Button
        Me.b75 = New System.Windows.Forms.Button
        Me.b74 = New System.Windows.Forms.Button
        Me.b73 = New System.Windows.Forms.Button
        Me.b72 = New System.Windows.Forms.Button
        Me.b71 = New System.Windows.Forms.Button
        Me.b70 = New System.Windows.Forms.Button
        Me.b69 = New System.Windows.Forms.Button
        Me.b68 = New System.Windows.Forms.Button
        Me.b67 = New System.Windows.Forms.Button
        Me.b66 = New System.Windows.Forms.Button
        Me.b65 = New System.Windows.Forms.Button
        Me.b64 = New System.Windows.Forms.Button
        Me.b63 = New System.Windows.Forms.Button
        Me.b62 = New System.Windows.Forms.Button
        Me.b61 = New System.Windows.Forms.Button
        Me.b60 = New System.Windows.Forms.Button
        Me.b59 = New System.Windows.Forms.Button
        Me.b58 = New System.Windows.Forms.Button
        Me.b57 = New System.Windows.Forms.Button
        Me.b56 = New System.Windows.Forms.Button
        Me.b55 = New System.Windows.Forms.Button
        Me.b54 = New System.Windows.Forms.Button
        Me.b53 = New System.Windows.Forms.Button
        Me.b52 = New System.Windows.Forms.Button
        Me.b51 = New System.Windows.Forms.Button
        Me.b50 = New System.Windows.Forms.Button
        Me.b49 = New System.Windows.Forms.Button
        Me.b48 = New System.Windows.Forms.Button
        Me.b47 = New System.Windows.Forms.Button
        Me.b46 = New System.Windows.Forms.Button
        Me.b45 = New System.Windows.Forms.Button
        Me.b44 = New System.Windows.Forms.Button
        Me.b43 = New System.Windows.Forms.Button
        Me.b42 = New System.Windows.Forms.Button
        Me.b41 = New System.Windows.Forms.Button
        Me.b40 = New System.Windows.Forms.Button
        Me.b99 = New System.Windows.Forms.Button
        Me.b98 = New System.Windows.Forms.Button
        Me.b97 = New System.Windows.Forms.Button
        Me.b96 = New System.Windows.Forms.Button
        Me.b95 = New System.Windows.Forms.Button
        Me.b94 = New System.Windows.Forms.Button
        Me.b93 = New System.Windows.Forms.Button
        Me.b92 = New System.Windows.Forms.Button
        Me.b91 = New System.Windows.Forms.Button
        Me.b90 = New System.Windows.Forms.Button
        Me.b89 = New System.Windows.Forms.Button
        Me.b88 = New System.Windows.Forms.Button
        Me.b87 = New System.Windows.Forms.Button
        Me.b86 = New System.Windows.Forms.Button
        Me.b85 = New System.Windows.Forms.Button
        Me.b84 = New System.Windows.Forms.Button
        Me.b83 = New System.Windows.Forms.Button
        Me.b82 = New System.Windows.Forms.Button
        Me.b81 = New System.Windows.Forms.Button
        Me.b80 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.AddFunction = New System.Windows.Forms.Button
        Me.ResetFunction = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.BtnRemove = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.DataGrid3 = New System.Windows.Forms.DataGrid
        Me.Button3 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtEps = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMenzil360 = New System.Windows.Forms.TextBox
        Me.txtMenzil90 = New System.Windows.Forms.TextBox
        Me.b09 = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'b00
        '
        Me.b00.Location = New System.Drawing.Point(40, 48)
        Me.b00.Name = "b00"
        Me.b00.Size = New System.Drawing.Size(32, 32)
        Me.b00.TabIndex = 0
        Me.b00.Text = "b00"
        '
        'b01
        '
        Me.b01.Location = New System.Drawing.Point(72, 48)
        Me.b01.Name = "b01"
        Me.b01.Size = New System.Drawing.Size(32, 32)
        Me.b01.TabIndex = 1
        Me.b01.Text = "b01"
        '
        'b02
        '
        Me.b02.Location = New System.Drawing.Point(104, 48)
        Me.b02.Name = "b02"
        Me.b02.Size = New System.Drawing.Size(32, 32)
        Me.b02.TabIndex = 2
        Me.b02.Text = "b02"
        '
        'b03
        '
        Me.b03.Location = New System.Drawing.Point(136, 48)
        Me.b03.Name = "b03"
        Me.b03.Size = New System.Drawing.Size(32, 32)
        Me.b03.TabIndex = 3
        Me.b03.Text = "b03"
        '
        'b04
        '
        Me.b04.Location = New System.Drawing.Point(168, 48)
        Me.b04.Name = "b04"
        Me.b04.Size = New System.Drawing.Size(32, 32)
        Me.b04.TabIndex = 4
        Me.b04.Text = "b04"
        '
        'b05
        '
        Me.b05.Location = New System.Drawing.Point(200, 48)
        Me.b05.Name = "b05"
        Me.b05.Size = New System.Drawing.Size(32, 32)
        Me.b05.TabIndex = 5
        Me.b05.Text = "b05"
        '
        'b06
        '
        Me.b06.Location = New System.Drawing.Point(232, 48)
        Me.b06.Name = "b06"
        Me.b06.Size = New System.Drawing.Size(32, 32)
        Me.b06.TabIndex = 6
        Me.b06.Text = "b06"
        '
        'b07
        '
        Me.b07.Location = New System.Drawing.Point(264, 48)
        Me.b07.Name = "b07"
        Me.b07.Size = New System.Drawing.Size(32, 32)
        Me.b07.TabIndex = 7
        Me.b07.Text = "b07"
        '
        'b08
        '
        Me.b08.Location = New System.Drawing.Point(296, 48)
        Me.b08.Name = "b08"
        Me.b08.Size = New System.Drawing.Size(32, 32)
        Me.b08.TabIndex = 8
        Me.b08.Text = "b08"
        '
        'b19
        '
        Me.b19.Location = New System.Drawing.Point(328, 80)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(32, 32)
        Me.b19.TabIndex = 19
        Me.b19.Text = "b19"
        '
        'b18
        '
        Me.b18.Location = New System.Drawing.Point(296, 80)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(32, 32)
        Me.b18.TabIndex = 18
        Me.b18.Text = "b18"
        '
        'b17
        '
        Me.b17.Location = New System.Drawing.Point(264, 80)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(32, 32)
        Me.b17.TabIndex = 17
        Me.b17.Text = "b17"
        '
        'b16
        '
        Me.b16.Location = New System.Drawing.Point(232, 80)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(32, 32)
        Me.b16.TabIndex = 16
        Me.b16.Text = "b16"
        '
        'b15
        '
        Me.b15.Location = New System.Drawing.Point(200, 80)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(32, 32)
        Me.b15.TabIndex = 15
        Me.b15.Text = "b15"
        '
        'b14
        '
        Me.b14.Location = New System.Drawing.Point(168, 80)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(32, 32)
        Me.b14.TabIndex = 14
        Me.b14.Text = "b14"
        '
        'b13
        '
        Me.b13.Location = New System.Drawing.Point(136, 80)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(32, 32)
        Me.b13.TabIndex = 13
        Me.b13.Text = "b13"
        '
        'b12
        '
        Me.b12.Location = New System.Drawing.Point(104, 80)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(32, 32)
        Me.b12.TabIndex = 12
        Me.b12.Text = "b12"
        '
        'b11
        '
        Me.b11.Location = New System.Drawing.Point(72, 80)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(32, 32)
        Me.b11.TabIndex = 11
        Me.b11.Text = "b11"
        '
        'b10
        '
        Me.b10.Location = New System.Drawing.Point(40, 80)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(32, 32)
        Me.b10.TabIndex = 10
        Me.b10.Text = "b10"
        '
        'b39
        '
        Me.b39.Location = New System.Drawing.Point(328, 144)
        Me.b39.Name = "b39"
        Me.b39.Size = New System.Drawing.Size(32, 32)
        Me.b39.TabIndex = 39
        Me.b39.Text = "b39"
        '
        'b38
        '
        Me.b38.Location = New System.Drawing.Point(296, 144)
        Me.b38.Name = "b38"
        Me.b38.Size = New System.Drawing.Size(32, 32)
        Me.b38.TabIndex = 38
        Me.b38.Text = "b38"
        '
        'b37
        '
        Me.b37.Location = New System.Drawing.Point(264, 144)
        Me.b37.Name = "b37"
        Me.b37.Size = New System.Drawing.Size(32, 32)
        Me.b37.TabIndex = 37
        Me.b37.Text = "b37"
        '
        'b36
        '
        Me.b36.Location = New System.Drawing.Point(232, 144)
        Me.b36.Name = "b36"
        Me.b36.Size = New System.Drawing.Size(32, 32)
        Me.b36.TabIndex = 36
        Me.b36.Text = "b36"
        '
        'b35
        '
        Me.b35.Location = New System.Drawing.Point(200, 144)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(32, 32)
        Me.b35.TabIndex = 35
        Me.b35.Text = "b35"
        '
        'b34
        '
        Me.b34.Location = New System.Drawing.Point(168, 144)
        Me.b34.Name = "b34"
        Me.b34.Size = New System.Drawing.Size(32, 32)
        Me.b34.TabIndex = 34
        Me.b34.Text = "b34"
        '
        'b33
        '
        Me.b33.Location = New System.Drawing.Point(136, 144)
        Me.b33.Name = "b33"
        Me.b33.Size = New System.Drawing.Size(32, 32)
        Me.b33.TabIndex = 33
        Me.b33.Text = "b33"
        '
        'b32
        '
        Me.b32.Location = New System.Drawing.Point(104, 144)
        Me.b32.Name = "b32"
        Me.b32.Size = New System.Drawing.Size(32, 32)
        Me.b32.TabIndex = 32
        Me.b32.Text = "b32"
        '
        'b31
        '
        Me.b31.Location = New System.Drawing.Point(72, 144)
        Me.b31.Name = "b31"
        Me.b31.Size = New System.Drawing.Size(32, 32)
        Me.b31.TabIndex = 31
        Me.b31.Text = "b31"
        '
        'b30
        '
        Me.b30.Location = New System.Drawing.Point(40, 144)
        Me.b30.Name = "b30"
        Me.b30.Size = New System.Drawing.Size(32, 32)
        Me.b30.TabIndex = 30
        Me.b30.Text = "b30"
        '
        'b29
        '
        Me.b29.Location = New System.Drawing.Point(328, 112)
        Me.b29.Name = "b29"
        Me.b29.Size = New System.Drawing.Size(32, 32)
        Me.b29.TabIndex = 29
        Me.b29.Text = "b29"
        '
        'b28
        '
        Me.b28.Location = New System.Drawing.Point(296, 112)
        Me.b28.Name = "b28"
        Me.b28.Size = New System.Drawing.Size(32, 32)
        Me.b28.TabIndex = 28
        Me.b28.Text = "b28"
        '
        'b27
        '
        Me.b27.Location = New System.Drawing.Point(264, 112)
        Me.b27.Name = "b27"
        Me.b27.Size = New System.Drawing.Size(32, 32)
        Me.b27.TabIndex = 27
        Me.b27.Text = "b27"
        '
        'b26
        '
        Me.b26.Location = New System.Drawing.Point(232, 112)
        Me.b26.Name = "b26"
        Me.b26.Size = New System.Drawing.Size(32, 32)
        Me.b26.TabIndex = 26
        Me.b26.Text = "b26"
        '
        'b25
        '
        Me.b25.Location = New System.Drawing.Point(200, 112)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(32, 32)
        Me.b25.TabIndex = 25
        Me.b25.Text = "b25"
        '
        'b24
        '
        Me.b24.Location = New System.Drawing.Point(168, 112)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(32, 32)
        Me.b24.TabIndex = 24
        Me.b24.Text = "b24"
        '
        'b23
        '
        Me.b23.Location = New System.Drawing.Point(136, 112)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(32, 32)
        Me.b23.TabIndex = 23
        Me.b23.Text = "b23"
        '
        'b22
        '
        Me.b22.Location = New System.Drawing.Point(104, 112)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(32, 32)
        Me.b22.TabIndex = 22
        Me.b22.Text = "b22"
        '
        'b21
        '
        Me.b21.Location = New System.Drawing.Point(72, 112)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(32, 32)
        Me.b21.TabIndex = 21
        Me.b21.Text = "b21"
        '
        'b20
        '
        Me.b20.Location = New System.Drawing.Point(40, 112)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(32, 32)
        Me.b20.TabIndex = 20
        Me.b20.Text = "b20"
        '
        'b79
        '
        Me.b79.Location = New System.Drawing.Point(328, 272)
        Me.b79.Name = "b79"
        Me.b79.Size = New System.Drawing.Size(32, 32)
        Me.b79.TabIndex = 79
        Me.b79.Text = "b79"
        '
        'b78
        '
        Me.b78.Location = New System.Drawing.Point(296, 272)
        Me.b78.Name = "b78"
        Me.b78.Size = New System.Drawing.Size(32, 32)
        Me.b78.TabIndex = 78
        Me.b78.Text = "b78"
        '
        'b77
        '
        Me.b77.Location = New System.Drawing.Point(264, 272)
        Me.b77.Name = "b77"
        Me.b77.Size = New System.Drawing.Size(32, 32)
        Me.b77.TabIndex = 77
        Me.b77.Text = "b77"
        '
        'b76
        '
        Me.b76.Location = New System.Drawing.Point(232, 272)
        Me.b76.Name = "b76"
        Me.b76.Size = New System.Drawing.Size(32, 32)
        Me.b76.TabIndex = 76
        Me.b76.Text = "b76"
        '
        'b75
        '
        Me.b75.Location = New System.Drawing.Point(200, 272)
        Me.b75.Name = "b75"
        Me.b75.Size = New System.Drawing.Size(32, 32)
        Me.b75.TabIndex = 75
        Me.b75.Text = "b75"
        '
        'b74
        '
        Me.b74.Location = New System.Drawing.Point(168, 272)
        Me.b74.Name = "b74"
        Me.b74.Size = New System.Drawing.Size(32, 32)
        Me.b74.TabIndex = 74
        Me.b74.Text = "b74"
        '
        'b73
        '
        Me.b73.Location = New System.Drawing.Point(136, 272)
        Me.b73.Name = "b73"
        Me.b73.Size = New System.Drawing.Size(32, 32)
        Me.b73.TabIndex = 73
        Me.b73.Text = "b73"
        '
        'b72
        '
        Me.b72.Location = New System.Drawing.Point(104, 272)
        Me.b72.Name = "b72"
        Me.b72.Size = New System.Drawing.Size(32, 32)
        Me.b72.TabIndex = 72
        Me.b72.Text = "b72"
        '
        'b71
        '
        Me.b71.Location = New System.Drawing.Point(72, 272)
        Me.b71.Name = "b71"
        Me.b71.Size = New System.Drawing.Size(32, 32)
        Me.b71.TabIndex = 71
        Me.b71.Text = "b71"
        '
        'b70
        '
        Me.b70.Location = New System.Drawing.Point(40, 272)
        Me.b70.Name = "b70"
        Me.b70.Size = New System.Drawing.Size(32, 32)
        Me.b70.TabIndex = 70
        Me.b70.Text = "b70"
        '
        'b69
        '
        Me.b69.Location = New System.Drawing.Point(328, 240)
        Me.b69.Name = "b69"
        Me.b69.Size = New System.Drawing.Size(32, 32)
        Me.b69.TabIndex = 69
        Me.b69.Text = "b69"
        '
        'b68
        '
        Me.b68.Location = New System.Drawing.Point(296, 240)
        Me.b68.Name = "b68"
        Me.b68.Size = New System.Drawing.Size(32, 32)
        Me.b68.TabIndex = 68
        Me.b68.Text = "b68"
        '
        'b67
        '
        Me.b67.Location = New System.Drawing.Point(264, 240)
        Me.b67.Name = "b67"
        Me.b67.Size = New System.Drawing.Size(32, 32)
        Me.b67.TabIndex = 67
        Me.b67.Text = "b67"
        '
        'b66
        '
        Me.b66.Location = New System.Drawing.Point(232, 240)
        Me.b66.Name = "b66"
        Me.b66.Size = New System.Drawing.Size(32, 32)
        Me.b66.TabIndex = 66
        Me.b66.Text = "b66"
        '
        'b65
        '
        Me.b65.Location = New System.Drawing.Point(200, 240)
        Me.b65.Name = "b65"
        Me.b65.Size = New System.Drawing.Size(32, 32)
        Me.b65.TabIndex = 65
        Me.b65.Text = "b65"
        '
        'b64
        '
        Me.b64.Location = New System.Drawing.Point(168, 240)
        Me.b64.Name = "b64"
        Me.b64.Size = New System.Drawing.Size(32, 32)
        Me.b64.TabIndex = 64
        Me.b64.Text = "b64"
        '
        'b63
        '
        Me.b63.Location = New System.Drawing.Point(136, 240)
        Me.b63.Name = "b63"
        Me.b63.Size = New System.Drawing.Size(32, 32)
        Me.b63.TabIndex = 63
        Me.b63.Text = "b63"
        '
        'b62
        '
        Me.b62.Location = New System.Drawing.Point(104, 240)
        Me.b62.Name = "b62"
        Me.b62.Size = New System.Drawing.Size(32, 32)
        Me.b62.TabIndex = 62
        Me.b62.Text = "b62"
        '
        'b61
        '
        Me.b61.Location = New System.Drawing.Point(72, 240)
        Me.b61.Name = "b61"
        Me.b61.Size = New System.Drawing.Size(32, 32)
        Me.b61.TabIndex = 61
        Me.b61.Text = "b61"
        '
        'b60
        '
        Me.b60.Location = New System.Drawing.Point(40, 240)
        Me.b60.Name = "b60"
        Me.b60.Size = New System.Drawing.Size(32, 32)
        Me.b60.TabIndex = 60
        Me.b60.Text = "b60"
        '
        'b59
        '
        Me.b59.Location = New System.Drawing.Point(328, 208)
        Me.b59.Name = "b59"
        Me.b59.Size = New System.Drawing.Size(32, 32)
        Me.b59.TabIndex = 59
        Me.b59.Text = "b59"
        '
        'b58
        '
        Me.b58.Location = New System.Drawing.Point(296, 208)
        Me.b58.Name = "b58"
        Me.b58.Size = New System.Drawing.Size(32, 32)
        Me.b58.TabIndex = 58
        Me.b58.Text = "b58"
        '
        'b57
        '
        Me.b57.Location = New System.Drawing.Point(264, 208)
        Me.b57.Name = "b57"
        Me.b57.Size = New System.Drawing.Size(32, 32)
        Me.b57.TabIndex = 57
        Me.b57.Text = "b57"
        '
        'b56
        '
        Me.b56.Location = New System.Drawing.Point(232, 208)
        Me.b56.Name = "b56"
        Me.b56.Size = New System.Drawing.Size(32, 32)
        Me.b56.TabIndex = 56
        Me.b56.Text = "b56"
        '
        'b55
        '
        Me.b55.Location = New System.Drawing.Point(200, 208)
        Me.b55.Name = "b55"
        Me.b55.Size = New System.Drawing.Size(32, 32)
        Me.b55.TabIndex = 55
        Me.b55.Text = "b55"
        '
        'b54
        '
        Me.b54.Location = New System.Drawing.Point(168, 208)
        Me.b54.Name = "b54"
        Me.b54.Size = New System.Drawing.Size(32, 32)
        Me.b54.TabIndex = 54
        Me.b54.Text = "b54"
        '
        'b53
        '
        Me.b53.Location = New System.Drawing.Point(136, 208)
        Me.b53.Name = "b53"
        Me.b53.Size = New System.Drawing.Size(32, 32)
        Me.b53.TabIndex = 53
        Me.b53.Text = "b53"
        '
        'b52
        '
        Me.b52.Location = New System.Drawing.Point(104, 208)
        Me.b52.Name = "b52"
        Me.b52.Size = New System.Drawing.Size(32, 32)
        Me.b52.TabIndex = 52
        Me.b52.Text = "b52"
        '
        'b51
        '
        Me.b51.Location = New System.Drawing.Point(72, 208)
        Me.b51.Name = "b51"
        Me.b51.Size = New System.Drawing.Size(32, 32)
        Me.b51.TabIndex = 51
        Me.b51.Text = "b51"
        '
        'b50
        '
        Me.b50.Location = New System.Drawing.Point(40, 208)
        Me.b50.Name = "b50"
        Me.b50.Size = New System.Drawing.Size(32, 32)
        Me.b50.TabIndex = 50
        Me.b50.Text = "b50"
        '
        'b49
        '
        Me.b49.Location = New System.Drawing.Point(328, 176)
        Me.b49.Name = "b49"
        Me.b49.Size = New System.Drawing.Size(32, 32)
        Me.b49.TabIndex = 49
        Me.b49.Text = "b49"
        '
        'b48
        '
        Me.b48.Location = New System.Drawing.Point(296, 176)
        Me.b48.Name = "b48"
        Me.b48.Size = New System.Drawing.Size(32, 32)
        Me.b48.TabIndex = 48
        Me.b48.Text = "b48"
        '
        'b47
        '
        Me.b47.Location = New System.Drawing.Point(264, 176)
        Me.b47.Name = "b47"
        Me.b47.Size = New System.Drawing.Size(32, 32)
        Me.b47.TabIndex = 47
        Me.b47.Text = "b47"
        '
        'b46
        '
        Me.b46.Location = New System.Drawing.Point(232, 176)
        Me.b46.Name = "b46"
        Me.b46.Size = New System.Drawing.Size(32, 32)
        Me.b46.TabIndex = 46
        Me.b46.Text = "b46"
        '
        'b45
        '
        Me.b45.Location = New System.Drawing.Point(200, 176)
        Me.b45.Name = "b45"
        Me.b45.Size = New System.Drawing.Size(32, 32)
        Me.b45.TabIndex = 45
        Me.b45.Text = "b45"
        '
        'b44
        '
        Me.b44.Location = New System.Drawing.Point(168, 176)
        Me.b44.Name = "b44"
        Me.b44.Size = New System.Drawing.Size(32, 32)
        Me.b44.TabIndex = 44
        Me.b44.Text = "b44"
        '
        'b43
        '
        Me.b43.Location = New System.Drawing.Point(136, 176)
        Me.b43.Name = "b43"
        Me.b43.Size = New System.Drawing.Size(32, 32)
        Me.b43.TabIndex = 43
        Me.b43.Text = "b43"
        '
        'b42
        '
        Me.b42.Location = New System.Drawing.Point(104, 176)
        Me.b42.Name = "b42"
        Me.b42.Size = New System.Drawing.Size(32, 32)
        Me.b42.TabIndex = 42
        Me.b42.Text = "b42"
        '
        'b41
        '
        Me.b41.Location = New System.Drawing.Point(72, 176)
        Me.b41.Name = "b41"
        Me.b41.Size = New System.Drawing.Size(32, 32)
        Me.b41.TabIndex = 41
        Me.b41.Text = "b41"
        '
        'b40
        '
        Me.b40.Location = New System.Drawing.Point(40, 176)
        Me.b40.Name = "b40"
        Me.b40.Size = New System.Drawing.Size(32, 32)
        Me.b40.TabIndex = 40
        Me.b40.Text = "b40"
        '
        'b99
        '
        Me.b99.Location = New System.Drawing.Point(328, 336)
        Me.b99.Name = "b99"
        Me.b99.Size = New System.Drawing.Size(32, 32)
        Me.b99.TabIndex = 99
        Me.b99.Text = "b99"
        '
        'b98
        '
        Me.b98.Location = New System.Drawing.Point(296, 336)
        Me.b98.Name = "b98"
        Me.b98.Size = New System.Drawing.Size(32, 32)
        Me.b98.TabIndex = 98
        Me.b98.Text = "b98"
        '
        'b97
        '
        Me.b97.Location = New System.Drawing.Point(264, 336)
        Me.b97.Name = "b97"
        Me.b97.Size = New System.Drawing.Size(32, 32)
        Me.b97.TabIndex = 97
        Me.b97.Text = "b97"
        '
        'b96
        '
        Me.b96.Location = New System.Drawing.Point(232, 336)
        Me.b96.Name = "b96"
        Me.b96.Size = New System.Drawing.Size(32, 32)
        Me.b96.TabIndex = 96
        Me.b96.Text = "b96"
        '
        'b95
        '
        Me.b95.Location = New System.Drawing.Point(200, 336)
        Me.b95.Name = "b95"
        Me.b95.Size = New System.Drawing.Size(32, 32)
        Me.b95.TabIndex = 95
        Me.b95.Text = "b95"
        '
        'b94
        '
        Me.b94.Location = New System.Drawing.Point(168, 336)
        Me.b94.Name = "b94"
        Me.b94.Size = New System.Drawing.Size(32, 32)
        Me.b94.TabIndex = 94
        Me.b94.Text = "b94"
        '
        'b93
        '
        Me.b93.Location = New System.Drawing.Point(136, 336)
        Me.b93.Name = "b93"
        Me.b93.Size = New System.Drawing.Size(32, 32)
        Me.b93.TabIndex = 93
        Me.b93.Text = "b93"
        '
        'b92
        '
        Me.b92.Location = New System.Drawing.Point(104, 336)
        Me.b92.Name = "b92"
        Me.b92.Size = New System.Drawing.Size(32, 32)
        Me.b92.TabIndex = 92
        Me.b92.Text = "b92"
        '
        'b91
        '
        Me.b91.Location = New System.Drawing.Point(72, 336)
        Me.b91.Name = "b91"
        Me.b91.Size = New System.Drawing.Size(32, 32)
        Me.b91.TabIndex = 91
        Me.b91.Text = "b91"
        '
        'b90
        '
        Me.b90.Location = New System.Drawing.Point(40, 336)
        Me.b90.Name = "b90"
        Me.b90.Size = New System.Drawing.Size(32, 32)
        Me.b90.TabIndex = 90
        Me.b90.Text = "b90"
        '
        'b89
        '
        Me.b89.Location = New System.Drawing.Point(328, 304)
        Me.b89.Name = "b89"
        Me.b89.Size = New System.Drawing.Size(32, 32)
        Me.b89.TabIndex = 89
        Me.b89.Text = "b89"
        '
        'b88
        '
        Me.b88.Location = New System.Drawing.Point(296, 304)
        Me.b88.Name = "b88"
        Me.b88.Size = New System.Drawing.Size(32, 32)
        Me.b88.TabIndex = 88
        Me.b88.Text = "b88"
        '
        'b87
        '
        Me.b87.Location = New System.Drawing.Point(264, 304)
        Me.b87.Name = "b87"
        Me.b87.Size = New System.Drawing.Size(32, 32)
        Me.b87.TabIndex = 87
        Me.b87.Text = "b87"
        '
        'b86
        '
        Me.b86.Location = New System.Drawing.Point(232, 304)
        Me.b86.Name = "b86"
        Me.b86.Size = New System.Drawing.Size(32, 32)
        Me.b86.TabIndex = 86
        Me.b86.Text = "b86"
        '
        'b85
        '
        Me.b85.Location = New System.Drawing.Point(200, 304)
        Me.b85.Name = "b85"
        Me.b85.Size = New System.Drawing.Size(32, 32)
        Me.b85.TabIndex = 85
        Me.b85.Text = "b85"
        '
        'b84
        '
        Me.b84.Location = New System.Drawing.Point(168, 304)
        Me.b84.Name = "b84"
        Me.b84.Size = New System.Drawing.Size(32, 32)
        Me.b84.TabIndex = 84
        Me.b84.Text = "b84"
        '
        'b83
        '
        Me.b83.Location = New System.Drawing.Point(136, 304)
        Me.b83.Name = "b83"
        Me.b83.Size = New System.Drawing.Size(32, 32)
        Me.b83.TabIndex = 83
        Me.b83.Text = "b83"
        '
        'b82
        '
        Me.b82.Location = New System.Drawing.Point(104, 304)
        Me.b82.Name = "b82"
        Me.b82.Size = New System.Drawing.Size(32, 32)
        Me.b82.TabIndex = 82
        Me.b82.Text = "b82"
        '
        'b81
        '
        Me.b81.Location = New System.Drawing.Point(72, 304)
        Me.b81.Name = "b81"
        Me.b81.Size = New System.Drawing.Size(32, 32)
        Me.b81.TabIndex = 81
        Me.b81.Text = "b81"
        '
        'b80
        '
        Me.b80.Location = New System.Drawing.Point(40, 304)
        Me.b80.Name = "b80"
        Me.b80.Size = New System.Drawing.Size(32, 32)
        Me.b80.TabIndex = 80
        Me.b80.Text = "b80"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Column"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 23)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Row"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(88, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.TabIndex = 102
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(88, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 103
        Me.TextBox2.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Camera 360", "Camera 90++", "Camera 90+-", "Camera 90-+", "Camera 90--"})
        Me.ComboBox1.Location = New System.Drawing.Point(88, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 106
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Camera Type"
        '
        'AddFunction
        '
        Me.AddFunction.Location = New System.Drawing.Point(88, 88)
        Me.AddFunction.Name = "AddFunction"
        Me.AddFunction.TabIndex = 108
        Me.AddFunction.Text = "Add"
        '
        'ResetFunction
        '
        Me.ResetFunction.Location = New System.Drawing.Point(456, 8)
        Me.ResetFunction.Name = "ResetFunction"
        Me.ResetFunction.Size = New System.Drawing.Size(48, 23)
        Me.ResetFunction.TabIndex = 109
        Me.ResetFunction.Text = "Reset"
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(40, 392)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(528, 312)
        Me.DataGrid1.TabIndex = 110
        '
        'DataGrid2
        '
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(584, 392)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.Size = New System.Drawing.Size(408, 312)
        Me.DataGrid2.TabIndex = 111
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(336, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 23)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "+"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 23)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "+"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 344)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 23)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "-"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 23)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "-"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(512, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 116
        Me.Button1.Text = "Check"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(88, 112)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 23)
        Me.Button2.TabIndex = 117
        Me.Button2.Text = "Auto Camera Add"
        '
        'BtnRemove
        '
        Me.BtnRemove.Location = New System.Drawing.Point(128, 16)
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.TabIndex = 119
        Me.BtnRemove.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AddFunction)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(400, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 136)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Camera Add"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.BtnRemove)
        Me.GroupBox2.Location = New System.Drawing.Point(400, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 72)
        Me.GroupBox2.TabIndex = 121
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Camera Close"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(72, 16)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(48, 20)
        Me.TextBox4.TabIndex = 102
        Me.TextBox4.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 23)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "ID"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(72, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 117
        Me.Button5.Text = "Auto Close"
        Me.Button5.Visible = False
        '
        'DataGrid3
        '
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid3.Location = New System.Drawing.Point(656, 32)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.Size = New System.Drawing.Size(360, 312)
        Me.DataGrid3.TabIndex = 122
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(408, 256)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 23)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "Auto Add Remove"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(664, 352)
        Me.ProgressBar1.Maximum = 60000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(352, 23)
        Me.ProgressBar1.TabIndex = 124
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtEps)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtMenzil360)
        Me.GroupBox3.Controls.Add(Me.txtMenzil90)
        Me.GroupBox3.Location = New System.Drawing.Point(408, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(232, 100)
        Me.GroupBox3.TabIndex = 131
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "System Parameters"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 23)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "Eps"
        '
        'txtEps
        '
        Me.txtEps.Location = New System.Drawing.Point(104, 64)
        Me.txtEps.Name = "txtEps"
        Me.txtEps.TabIndex = 135
        Me.txtEps.Text = "10000"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 23)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "Range360"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 23)
        Me.Label8.TabIndex = 133
        Me.Label8.Text = "Range90"
        '
        'txtMenzil360
        '
        Me.txtMenzil360.Location = New System.Drawing.Point(104, 40)
        Me.txtMenzil360.Name = "txtMenzil360"
        Me.txtMenzil360.TabIndex = 132
        Me.txtMenzil360.Text = "6"
        '
        'txtMenzil90
        '
        Me.txtMenzil90.Location = New System.Drawing.Point(104, 16)
        Me.txtMenzil90.Name = "txtMenzil90"
        Me.txtMenzil90.TabIndex = 131
        Me.txtMenzil90.Text = "5"
        '
        'b09
        '
        Me.b09.Location = New System.Drawing.Point(328, 48)
        Me.b09.Name = "b09"
        Me.b09.Size = New System.Drawing.Size(32, 32)
        Me.b09.TabIndex = 9
        Me.b09.Text = "b09"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1028, 741)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGrid3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.ResetFunction)
        Me.Controls.Add(Me.b99)
        Me.Controls.Add(Me.b98)
        Me.Controls.Add(Me.b97)
        Me.Controls.Add(Me.b96)
        Me.Controls.Add(Me.b95)
        Me.Controls.Add(Me.b94)
        Me.Controls.Add(Me.b93)
        Me.Controls.Add(Me.b92)
        Me.Controls.Add(Me.b91)
        Me.Controls.Add(Me.b90)
        Me.Controls.Add(Me.b89)
        Me.Controls.Add(Me.b88)
        Me.Controls.Add(Me.b87)
        Me.Controls.Add(Me.b86)
        Me.Controls.Add(Me.b85)
        Me.Controls.Add(Me.b84)
        Me.Controls.Add(Me.b83)
        Me.Controls.Add(Me.b82)
        Me.Controls.Add(Me.b81)
        Me.Controls.Add(Me.b80)
        Me.Controls.Add(Me.b79)
        Me.Controls.Add(Me.b78)
        Me.Controls.Add(Me.b77)
        Me.Controls.Add(Me.b76)
        Me.Controls.Add(Me.b75)
        Me.Controls.Add(Me.b74)
        Me.Controls.Add(Me.b73)
        Me.Controls.Add(Me.b72)
        Me.Controls.Add(Me.b71)
        Me.Controls.Add(Me.b70)
        Me.Controls.Add(Me.b69)
        Me.Controls.Add(Me.b68)
        Me.Controls.Add(Me.b67)
        Me.Controls.Add(Me.b66)
        Me.Controls.Add(Me.b65)
        Me.Controls.Add(Me.b64)
        Me.Controls.Add(Me.b63)
        Me.Controls.Add(Me.b62)
        Me.Controls.Add(Me.b61)
        Me.Controls.Add(Me.b60)
        Me.Controls.Add(Me.b59)
        Me.Controls.Add(Me.b58)
        Me.Controls.Add(Me.b57)
        Me.Controls.Add(Me.b56)
        Me.Controls.Add(Me.b55)
        Me.Controls.Add(Me.b54)
        Me.Controls.Add(Me.b53)
        Me.Controls.Add(Me.b52)
        Me.Controls.Add(Me.b51)
        Me.Controls.Add(Me.b50)
        Me.Controls.Add(Me.b49)
        Me.Controls.Add(Me.b48)
        Me.Controls.Add(Me.b47)
        Me.Controls.Add(Me.b46)
        Me.Controls.Add(Me.b45)
        Me.Controls.Add(Me.b44)
        Me.Controls.Add(Me.b43)
        Me.Controls.Add(Me.b42)
        Me.Controls.Add(Me.b41)
        Me.Controls.Add(Me.b40)
        Me.Controls.Add(Me.b39)
        Me.Controls.Add(Me.b38)
        Me.Controls.Add(Me.b37)
        Me.Controls.Add(Me.b36)
        Me.Controls.Add(Me.b35)
        Me.Controls.Add(Me.b34)
        Me.Controls.Add(Me.b33)
        Me.Controls.Add(Me.b32)
        Me.Controls.Add(Me.b31)
        Me.Controls.Add(Me.b30)
        Me.Controls.Add(Me.b29)
        Me.Controls.Add(Me.b28)
        Me.Controls.Add(Me.b27)
        Me.Controls.Add(Me.b26)
        Me.Controls.Add(Me.b25)
        Me.Controls.Add(Me.b24)
        Me.Controls.Add(Me.b23)
        Me.Controls.Add(Me.b22)
        Me.Controls.Add(Me.b21)
        Me.Controls.Add(Me.b20)
        Me.Controls.Add(Me.b19)
        Me.Controls.Add(Me.b18)
        Me.Controls.Add(Me.b17)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b09)
        Me.Controls.Add(Me.b08)
        Me.Controls.Add(Me.b07)
        Me.Controls.Add(Me.b06)
        Me.Controls.Add(Me.b05)
        Me.Controls.Add(Me.b04)
        Me.Controls.Add(Me.b03)
        Me.Controls.Add(Me.b02)
        Me.Controls.Add(Me.b01)
        Me.Controls.Add(Me.b00)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
