<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LyricsFrm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LyricsFrm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.CWordOne1 = New System.Windows.Forms.Label
        Me.CWordOne2 = New System.Windows.Forms.Label
        Me.CWordOne4 = New System.Windows.Forms.Label
        Me.CWordOne3 = New System.Windows.Forms.Label
        Me.CWordOne8 = New System.Windows.Forms.Label
        Me.CWordOne7 = New System.Windows.Forms.Label
        Me.CWordOne6 = New System.Windows.Forms.Label
        Me.CWordOne5 = New System.Windows.Forms.Label
        Me.CWordOne0 = New System.Windows.Forms.Label
        Me.CWordOne11 = New System.Windows.Forms.Label
        Me.CWordOne10 = New System.Windows.Forms.Label
        Me.CWordOne9 = New System.Windows.Forms.Label
        Me.CWordTwo0 = New System.Windows.Forms.Label
        Me.CWordTwo11 = New System.Windows.Forms.Label
        Me.CWordTwo10 = New System.Windows.Forms.Label
        Me.CWordTwo9 = New System.Windows.Forms.Label
        Me.CWordTwo8 = New System.Windows.Forms.Label
        Me.CWordTwo7 = New System.Windows.Forms.Label
        Me.CWordTwo6 = New System.Windows.Forms.Label
        Me.CWordTwo5 = New System.Windows.Forms.Label
        Me.CWordTwo4 = New System.Windows.Forms.Label
        Me.CWordTwo3 = New System.Windows.Forms.Label
        Me.CWordTwo2 = New System.Windows.Forms.Label
        Me.CWordTwo1 = New System.Windows.Forms.Label
        Me.CWordFour0 = New System.Windows.Forms.Label
        Me.CWordFour11 = New System.Windows.Forms.Label
        Me.CWordFour10 = New System.Windows.Forms.Label
        Me.CWordFour9 = New System.Windows.Forms.Label
        Me.CWordFour8 = New System.Windows.Forms.Label
        Me.CWordFour7 = New System.Windows.Forms.Label
        Me.CWordFour6 = New System.Windows.Forms.Label
        Me.CWordFour5 = New System.Windows.Forms.Label
        Me.CWordFour4 = New System.Windows.Forms.Label
        Me.CWordFour3 = New System.Windows.Forms.Label
        Me.CWordFour2 = New System.Windows.Forms.Label
        Me.CWordFour1 = New System.Windows.Forms.Label
        Me.CWordThree0 = New System.Windows.Forms.Label
        Me.CWordThree11 = New System.Windows.Forms.Label
        Me.CWordThree10 = New System.Windows.Forms.Label
        Me.CWordThree9 = New System.Windows.Forms.Label
        Me.CWordThree8 = New System.Windows.Forms.Label
        Me.CWordThree7 = New System.Windows.Forms.Label
        Me.CWordThree6 = New System.Windows.Forms.Label
        Me.CWordThree5 = New System.Windows.Forms.Label
        Me.CWordThree4 = New System.Windows.Forms.Label
        Me.CWordThree3 = New System.Windows.Forms.Label
        Me.CWordThree2 = New System.Windows.Forms.Label
        Me.CWordThree1 = New System.Windows.Forms.Label
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.InitialImage = Nothing
        Me.Image1.Location = New System.Drawing.Point(670, 298)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(120, 28)
        Me.Image1.TabIndex = 54
        Me.Image1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Image1, "Software upgrade")
        '
        'CWordOne1
        '
        Me.CWordOne1.Location = New System.Drawing.Point(72, 31)
        Me.CWordOne1.Name = "CWordOne1"
        Me.CWordOne1.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne1.TabIndex = 0
        Me.CWordOne1.Text = "專"
        Me.CWordOne1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne2
        '
        Me.CWordOne2.Location = New System.Drawing.Point(138, 31)
        Me.CWordOne2.Name = "CWordOne2"
        Me.CWordOne2.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne2.TabIndex = 1
        Me.CWordOne2.Text = "專"
        Me.CWordOne2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne4
        '
        Me.CWordOne4.Location = New System.Drawing.Point(270, 31)
        Me.CWordOne4.Name = "CWordOne4"
        Me.CWordOne4.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne4.TabIndex = 3
        Me.CWordOne4.Text = "專"
        Me.CWordOne4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne3
        '
        Me.CWordOne3.Location = New System.Drawing.Point(204, 31)
        Me.CWordOne3.Name = "CWordOne3"
        Me.CWordOne3.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne3.TabIndex = 2
        Me.CWordOne3.Text = "專"
        Me.CWordOne3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne8
        '
        Me.CWordOne8.Location = New System.Drawing.Point(534, 31)
        Me.CWordOne8.Name = "CWordOne8"
        Me.CWordOne8.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne8.TabIndex = 7
        Me.CWordOne8.Text = "專"
        Me.CWordOne8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne7
        '
        Me.CWordOne7.Location = New System.Drawing.Point(468, 31)
        Me.CWordOne7.Name = "CWordOne7"
        Me.CWordOne7.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne7.TabIndex = 6
        Me.CWordOne7.Text = "專"
        Me.CWordOne7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne6
        '
        Me.CWordOne6.Location = New System.Drawing.Point(402, 31)
        Me.CWordOne6.Name = "CWordOne6"
        Me.CWordOne6.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne6.TabIndex = 5
        Me.CWordOne6.Text = "專"
        Me.CWordOne6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne5
        '
        Me.CWordOne5.Location = New System.Drawing.Point(336, 31)
        Me.CWordOne5.Name = "CWordOne5"
        Me.CWordOne5.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne5.TabIndex = 4
        Me.CWordOne5.Text = "專"
        Me.CWordOne5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne0
        '
        Me.CWordOne0.Location = New System.Drawing.Point(6, 31)
        Me.CWordOne0.Name = "CWordOne0"
        Me.CWordOne0.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne0.TabIndex = 11
        Me.CWordOne0.Text = "專"
        Me.CWordOne0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne11
        '
        Me.CWordOne11.Location = New System.Drawing.Point(732, 31)
        Me.CWordOne11.Name = "CWordOne11"
        Me.CWordOne11.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne11.TabIndex = 10
        Me.CWordOne11.Text = "專"
        Me.CWordOne11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne10
        '
        Me.CWordOne10.Location = New System.Drawing.Point(666, 31)
        Me.CWordOne10.Name = "CWordOne10"
        Me.CWordOne10.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne10.TabIndex = 9
        Me.CWordOne10.Text = "專"
        Me.CWordOne10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordOne9
        '
        Me.CWordOne9.Location = New System.Drawing.Point(600, 31)
        Me.CWordOne9.Name = "CWordOne9"
        Me.CWordOne9.Size = New System.Drawing.Size(60, 60)
        Me.CWordOne9.TabIndex = 8
        Me.CWordOne9.Text = "專"
        Me.CWordOne9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo0
        '
        Me.CWordTwo0.Location = New System.Drawing.Point(6, 99)
        Me.CWordTwo0.Name = "CWordTwo0"
        Me.CWordTwo0.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo0.TabIndex = 25
        Me.CWordTwo0.Text = "專"
        Me.CWordTwo0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo11
        '
        Me.CWordTwo11.Location = New System.Drawing.Point(732, 99)
        Me.CWordTwo11.Name = "CWordTwo11"
        Me.CWordTwo11.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo11.TabIndex = 24
        Me.CWordTwo11.Text = "專"
        Me.CWordTwo11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo10
        '
        Me.CWordTwo10.Location = New System.Drawing.Point(666, 99)
        Me.CWordTwo10.Name = "CWordTwo10"
        Me.CWordTwo10.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo10.TabIndex = 23
        Me.CWordTwo10.Text = "專"
        Me.CWordTwo10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo9
        '
        Me.CWordTwo9.Location = New System.Drawing.Point(600, 99)
        Me.CWordTwo9.Name = "CWordTwo9"
        Me.CWordTwo9.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo9.TabIndex = 22
        Me.CWordTwo9.Text = "專"
        Me.CWordTwo9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo8
        '
        Me.CWordTwo8.Location = New System.Drawing.Point(534, 99)
        Me.CWordTwo8.Name = "CWordTwo8"
        Me.CWordTwo8.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo8.TabIndex = 21
        Me.CWordTwo8.Text = "專"
        Me.CWordTwo8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo7
        '
        Me.CWordTwo7.Location = New System.Drawing.Point(468, 99)
        Me.CWordTwo7.Name = "CWordTwo7"
        Me.CWordTwo7.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo7.TabIndex = 20
        Me.CWordTwo7.Text = "專"
        Me.CWordTwo7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo6
        '
        Me.CWordTwo6.Location = New System.Drawing.Point(402, 99)
        Me.CWordTwo6.Name = "CWordTwo6"
        Me.CWordTwo6.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo6.TabIndex = 19
        Me.CWordTwo6.Text = "專"
        Me.CWordTwo6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo5
        '
        Me.CWordTwo5.Location = New System.Drawing.Point(336, 99)
        Me.CWordTwo5.Name = "CWordTwo5"
        Me.CWordTwo5.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo5.TabIndex = 18
        Me.CWordTwo5.Text = "專"
        Me.CWordTwo5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo4
        '
        Me.CWordTwo4.Location = New System.Drawing.Point(270, 99)
        Me.CWordTwo4.Name = "CWordTwo4"
        Me.CWordTwo4.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo4.TabIndex = 17
        Me.CWordTwo4.Text = "專"
        Me.CWordTwo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo3
        '
        Me.CWordTwo3.Location = New System.Drawing.Point(204, 99)
        Me.CWordTwo3.Name = "CWordTwo3"
        Me.CWordTwo3.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo3.TabIndex = 16
        Me.CWordTwo3.Text = "專"
        Me.CWordTwo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo2
        '
        Me.CWordTwo2.Location = New System.Drawing.Point(138, 99)
        Me.CWordTwo2.Name = "CWordTwo2"
        Me.CWordTwo2.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo2.TabIndex = 15
        Me.CWordTwo2.Text = "專"
        Me.CWordTwo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordTwo1
        '
        Me.CWordTwo1.Location = New System.Drawing.Point(72, 99)
        Me.CWordTwo1.Name = "CWordTwo1"
        Me.CWordTwo1.Size = New System.Drawing.Size(60, 60)
        Me.CWordTwo1.TabIndex = 14
        Me.CWordTwo1.Text = "專"
        Me.CWordTwo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour0
        '
        Me.CWordFour0.Location = New System.Drawing.Point(6, 235)
        Me.CWordFour0.Name = "CWordFour0"
        Me.CWordFour0.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour0.TabIndex = 53
        Me.CWordFour0.Text = "專"
        Me.CWordFour0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour11
        '
        Me.CWordFour11.Location = New System.Drawing.Point(732, 235)
        Me.CWordFour11.Name = "CWordFour11"
        Me.CWordFour11.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour11.TabIndex = 52
        Me.CWordFour11.Text = "專"
        Me.CWordFour11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour10
        '
        Me.CWordFour10.Location = New System.Drawing.Point(666, 235)
        Me.CWordFour10.Name = "CWordFour10"
        Me.CWordFour10.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour10.TabIndex = 51
        Me.CWordFour10.Text = "專"
        Me.CWordFour10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour9
        '
        Me.CWordFour9.Location = New System.Drawing.Point(600, 235)
        Me.CWordFour9.Name = "CWordFour9"
        Me.CWordFour9.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour9.TabIndex = 50
        Me.CWordFour9.Text = "專"
        Me.CWordFour9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour8
        '
        Me.CWordFour8.Location = New System.Drawing.Point(534, 235)
        Me.CWordFour8.Name = "CWordFour8"
        Me.CWordFour8.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour8.TabIndex = 49
        Me.CWordFour8.Text = "專"
        Me.CWordFour8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour7
        '
        Me.CWordFour7.Location = New System.Drawing.Point(468, 235)
        Me.CWordFour7.Name = "CWordFour7"
        Me.CWordFour7.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour7.TabIndex = 48
        Me.CWordFour7.Text = "專"
        Me.CWordFour7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour6
        '
        Me.CWordFour6.Location = New System.Drawing.Point(402, 235)
        Me.CWordFour6.Name = "CWordFour6"
        Me.CWordFour6.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour6.TabIndex = 47
        Me.CWordFour6.Text = "專"
        Me.CWordFour6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour5
        '
        Me.CWordFour5.Location = New System.Drawing.Point(336, 235)
        Me.CWordFour5.Name = "CWordFour5"
        Me.CWordFour5.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour5.TabIndex = 46
        Me.CWordFour5.Text = "專"
        Me.CWordFour5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour4
        '
        Me.CWordFour4.Location = New System.Drawing.Point(270, 235)
        Me.CWordFour4.Name = "CWordFour4"
        Me.CWordFour4.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour4.TabIndex = 45
        Me.CWordFour4.Text = "專"
        Me.CWordFour4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour3
        '
        Me.CWordFour3.Location = New System.Drawing.Point(204, 235)
        Me.CWordFour3.Name = "CWordFour3"
        Me.CWordFour3.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour3.TabIndex = 44
        Me.CWordFour3.Text = "專"
        Me.CWordFour3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour2
        '
        Me.CWordFour2.Location = New System.Drawing.Point(138, 235)
        Me.CWordFour2.Name = "CWordFour2"
        Me.CWordFour2.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour2.TabIndex = 43
        Me.CWordFour2.Text = "專"
        Me.CWordFour2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordFour1
        '
        Me.CWordFour1.Location = New System.Drawing.Point(72, 235)
        Me.CWordFour1.Name = "CWordFour1"
        Me.CWordFour1.Size = New System.Drawing.Size(60, 60)
        Me.CWordFour1.TabIndex = 42
        Me.CWordFour1.Text = "專"
        Me.CWordFour1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree0
        '
        Me.CWordThree0.Location = New System.Drawing.Point(6, 167)
        Me.CWordThree0.Name = "CWordThree0"
        Me.CWordThree0.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree0.TabIndex = 39
        Me.CWordThree0.Text = "專"
        Me.CWordThree0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree11
        '
        Me.CWordThree11.Location = New System.Drawing.Point(732, 167)
        Me.CWordThree11.Name = "CWordThree11"
        Me.CWordThree11.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree11.TabIndex = 38
        Me.CWordThree11.Text = "專"
        Me.CWordThree11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree10
        '
        Me.CWordThree10.Location = New System.Drawing.Point(666, 167)
        Me.CWordThree10.Name = "CWordThree10"
        Me.CWordThree10.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree10.TabIndex = 37
        Me.CWordThree10.Text = "專"
        Me.CWordThree10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree9
        '
        Me.CWordThree9.Location = New System.Drawing.Point(600, 167)
        Me.CWordThree9.Name = "CWordThree9"
        Me.CWordThree9.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree9.TabIndex = 36
        Me.CWordThree9.Text = "專"
        Me.CWordThree9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree8
        '
        Me.CWordThree8.Location = New System.Drawing.Point(534, 167)
        Me.CWordThree8.Name = "CWordThree8"
        Me.CWordThree8.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree8.TabIndex = 35
        Me.CWordThree8.Text = "專"
        Me.CWordThree8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree7
        '
        Me.CWordThree7.Location = New System.Drawing.Point(468, 167)
        Me.CWordThree7.Name = "CWordThree7"
        Me.CWordThree7.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree7.TabIndex = 34
        Me.CWordThree7.Text = "專"
        Me.CWordThree7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree6
        '
        Me.CWordThree6.Location = New System.Drawing.Point(402, 167)
        Me.CWordThree6.Name = "CWordThree6"
        Me.CWordThree6.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree6.TabIndex = 33
        Me.CWordThree6.Text = "專"
        Me.CWordThree6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree5
        '
        Me.CWordThree5.Location = New System.Drawing.Point(336, 167)
        Me.CWordThree5.Name = "CWordThree5"
        Me.CWordThree5.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree5.TabIndex = 32
        Me.CWordThree5.Text = "專"
        Me.CWordThree5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree4
        '
        Me.CWordThree4.Location = New System.Drawing.Point(270, 167)
        Me.CWordThree4.Name = "CWordThree4"
        Me.CWordThree4.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree4.TabIndex = 31
        Me.CWordThree4.Text = "專"
        Me.CWordThree4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree3
        '
        Me.CWordThree3.Location = New System.Drawing.Point(204, 167)
        Me.CWordThree3.Name = "CWordThree3"
        Me.CWordThree3.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree3.TabIndex = 30
        Me.CWordThree3.Text = "專"
        Me.CWordThree3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree2
        '
        Me.CWordThree2.Location = New System.Drawing.Point(138, 167)
        Me.CWordThree2.Name = "CWordThree2"
        Me.CWordThree2.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree2.TabIndex = 29
        Me.CWordThree2.Text = "專"
        Me.CWordThree2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CWordThree1
        '
        Me.CWordThree1.Location = New System.Drawing.Point(72, 167)
        Me.CWordThree1.Name = "CWordThree1"
        Me.CWordThree1.Size = New System.Drawing.Size(60, 60)
        Me.CWordThree1.TabIndex = 28
        Me.CWordThree1.Text = "專"
        Me.CWordThree1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LyricsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(24.0!, 48.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.CWordFour0)
        Me.Controls.Add(Me.CWordFour11)
        Me.Controls.Add(Me.CWordFour10)
        Me.Controls.Add(Me.CWordFour9)
        Me.Controls.Add(Me.CWordFour8)
        Me.Controls.Add(Me.CWordFour7)
        Me.Controls.Add(Me.CWordFour6)
        Me.Controls.Add(Me.CWordFour5)
        Me.Controls.Add(Me.CWordFour4)
        Me.Controls.Add(Me.CWordFour3)
        Me.Controls.Add(Me.CWordFour2)
        Me.Controls.Add(Me.CWordFour1)
        Me.Controls.Add(Me.CWordThree0)
        Me.Controls.Add(Me.CWordThree11)
        Me.Controls.Add(Me.CWordThree10)
        Me.Controls.Add(Me.CWordThree9)
        Me.Controls.Add(Me.CWordThree8)
        Me.Controls.Add(Me.CWordThree7)
        Me.Controls.Add(Me.CWordThree6)
        Me.Controls.Add(Me.CWordThree5)
        Me.Controls.Add(Me.CWordThree4)
        Me.Controls.Add(Me.CWordThree3)
        Me.Controls.Add(Me.CWordThree2)
        Me.Controls.Add(Me.CWordThree1)
        Me.Controls.Add(Me.CWordTwo0)
        Me.Controls.Add(Me.CWordTwo11)
        Me.Controls.Add(Me.CWordTwo10)
        Me.Controls.Add(Me.CWordTwo9)
        Me.Controls.Add(Me.CWordTwo8)
        Me.Controls.Add(Me.CWordTwo7)
        Me.Controls.Add(Me.CWordTwo6)
        Me.Controls.Add(Me.CWordTwo5)
        Me.Controls.Add(Me.CWordTwo4)
        Me.Controls.Add(Me.CWordTwo3)
        Me.Controls.Add(Me.CWordTwo2)
        Me.Controls.Add(Me.CWordTwo1)
        Me.Controls.Add(Me.CWordOne0)
        Me.Controls.Add(Me.CWordOne11)
        Me.Controls.Add(Me.CWordOne10)
        Me.Controls.Add(Me.CWordOne9)
        Me.Controls.Add(Me.CWordOne8)
        Me.Controls.Add(Me.CWordOne7)
        Me.Controls.Add(Me.CWordOne6)
        Me.Controls.Add(Me.CWordOne5)
        Me.Controls.Add(Me.CWordOne4)
        Me.Controls.Add(Me.CWordOne3)
        Me.Controls.Add(Me.CWordOne2)
        Me.Controls.Add(Me.CWordOne1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MingLiU", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(114, 72)
        Me.Margin = New System.Windows.Forms.Padding(12, 9, 12, 9)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LyricsFrm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "讚 美 主"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CWordOne1 As System.Windows.Forms.Label
    Friend WithEvents CWordOne2 As System.Windows.Forms.Label
    Friend WithEvents CWordOne4 As System.Windows.Forms.Label
    Friend WithEvents CWordOne3 As System.Windows.Forms.Label
    Friend WithEvents CWordOne8 As System.Windows.Forms.Label
    Friend WithEvents CWordOne7 As System.Windows.Forms.Label
    Friend WithEvents CWordOne6 As System.Windows.Forms.Label
    Friend WithEvents CWordOne5 As System.Windows.Forms.Label
    Friend WithEvents CWordOne0 As System.Windows.Forms.Label
    Friend WithEvents CWordOne11 As System.Windows.Forms.Label
    Friend WithEvents CWordOne10 As System.Windows.Forms.Label
    Friend WithEvents CWordOne9 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo0 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo11 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo10 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo9 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo8 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo7 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo6 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo5 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo4 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo3 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo2 As System.Windows.Forms.Label
    Friend WithEvents CWordTwo1 As System.Windows.Forms.Label
    Friend WithEvents CWordFour0 As System.Windows.Forms.Label
    Friend WithEvents CWordFour11 As System.Windows.Forms.Label
    Friend WithEvents CWordFour10 As System.Windows.Forms.Label
    Friend WithEvents CWordFour9 As System.Windows.Forms.Label
    Friend WithEvents CWordFour8 As System.Windows.Forms.Label
    Friend WithEvents CWordFour7 As System.Windows.Forms.Label
    Friend WithEvents CWordFour6 As System.Windows.Forms.Label
    Friend WithEvents CWordFour5 As System.Windows.Forms.Label
    Friend WithEvents CWordFour4 As System.Windows.Forms.Label
    Friend WithEvents CWordFour3 As System.Windows.Forms.Label
    Friend WithEvents CWordFour2 As System.Windows.Forms.Label
    Friend WithEvents CWordFour1 As System.Windows.Forms.Label
    Friend WithEvents CWordThree0 As System.Windows.Forms.Label
    Friend WithEvents CWordThree11 As System.Windows.Forms.Label
    Friend WithEvents CWordThree10 As System.Windows.Forms.Label
    Friend WithEvents CWordThree9 As System.Windows.Forms.Label
    Friend WithEvents CWordThree8 As System.Windows.Forms.Label
    Friend WithEvents CWordThree7 As System.Windows.Forms.Label
    Friend WithEvents CWordThree6 As System.Windows.Forms.Label
    Friend WithEvents CWordThree5 As System.Windows.Forms.Label
    Friend WithEvents CWordThree4 As System.Windows.Forms.Label
    Friend WithEvents CWordThree3 As System.Windows.Forms.Label
    Friend WithEvents CWordThree2 As System.Windows.Forms.Label
    Friend WithEvents CWordThree1 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
#End Region
End Class
