<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.buttonExit = New System.Windows.Forms.Button
        Me.radiobuttonValveOff = New System.Windows.Forms.RadioButton
        Me.radiobuttonValveOn = New System.Windows.Forms.RadioButton
        Me.textboxLevelMin = New System.Windows.Forms.TextBox
        Me.textboxLevelMax = New System.Windows.Forms.TextBox
        Me.trackbarLevel = New System.Windows.Forms.TrackBar
        Me.trackbarTruck = New System.Windows.Forms.TrackBar
        Me.label4 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.sfnetTank = New SymbolFactoryDotNet.StandardControl
        Me.textboxLevelInt = New System.Windows.Forms.TextBox
        Me.sfnetValve = New SymbolFactoryDotNet.StandardControl
        Me.sfnetTruck = New SymbolFactoryDotNet.StandardControl
        Me.sfnetBlower = New SymbolFactoryDotNet.StandardControl
        Me.sfnetCutaway = New SymbolFactoryDotNet.CutawayControl
        CType(Me.trackbarLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackbarTruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetTank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetValve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetTruck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetBlower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfnetCutaway, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'buttonExit
        '
        Me.buttonExit.Location = New System.Drawing.Point(504, 440)
        Me.buttonExit.Name = "buttonExit"
        Me.buttonExit.Size = New System.Drawing.Size(75, 23)
        Me.buttonExit.TabIndex = 29
        Me.buttonExit.Text = "Exit"
        Me.buttonExit.UseVisualStyleBackColor = True
        '
        'radiobuttonValveOff
        '
        Me.radiobuttonValveOff.AutoSize = True
        Me.radiobuttonValveOff.Location = New System.Drawing.Point(472, 128)
        Me.radiobuttonValveOff.Name = "radiobuttonValveOff"
        Me.radiobuttonValveOff.Size = New System.Drawing.Size(69, 17)
        Me.radiobuttonValveOff.TabIndex = 28
        Me.radiobuttonValveOff.Text = "Valve Off"
        Me.radiobuttonValveOff.UseVisualStyleBackColor = True
        '
        'radiobuttonValveOn
        '
        Me.radiobuttonValveOn.AutoSize = True
        Me.radiobuttonValveOn.Checked = True
        Me.radiobuttonValveOn.Location = New System.Drawing.Point(472, 104)
        Me.radiobuttonValveOn.Name = "radiobuttonValveOn"
        Me.radiobuttonValveOn.Size = New System.Drawing.Size(69, 17)
        Me.radiobuttonValveOn.TabIndex = 27
        Me.radiobuttonValveOn.TabStop = True
        Me.radiobuttonValveOn.Text = "Valve On"
        Me.radiobuttonValveOn.UseVisualStyleBackColor = True
        '
        'textboxLevelMin
        '
        Me.textboxLevelMin.Location = New System.Drawing.Point(280, 272)
        Me.textboxLevelMin.Name = "textboxLevelMin"
        Me.textboxLevelMin.ReadOnly = True
        Me.textboxLevelMin.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelMin.TabIndex = 26
        '
        'textboxLevelMax
        '
        Me.textboxLevelMax.Location = New System.Drawing.Point(280, 104)
        Me.textboxLevelMax.Name = "textboxLevelMax"
        Me.textboxLevelMax.ReadOnly = True
        Me.textboxLevelMax.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelMax.TabIndex = 25
        '
        'trackbarLevel
        '
        Me.trackbarLevel.LargeChange = 1
        Me.trackbarLevel.Location = New System.Drawing.Point(232, 104)
        Me.trackbarLevel.Maximum = 100
        Me.trackbarLevel.Name = "trackbarLevel"
        Me.trackbarLevel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackbarLevel.Size = New System.Drawing.Size(42, 192)
        Me.trackbarLevel.TabIndex = 24
        Me.trackbarLevel.TickFrequency = 10
        '
        'trackbarTruck
        '
        Me.trackbarTruck.LargeChange = 1
        Me.trackbarTruck.Location = New System.Drawing.Point(8, 376)
        Me.trackbarTruck.Maximum = 100
        Me.trackbarTruck.Name = "trackbarTruck"
        Me.trackbarTruck.Size = New System.Drawing.Size(608, 42)
        Me.trackbarTruck.TabIndex = 23
        Me.trackbarTruck.TickFrequency = 10
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(112, 432)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(313, 13)
        Me.label4.TabIndex = 22
        Me.label4.Text = "Use the horizontal track bar to move the truck across the screen."
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(24, 80)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(192, 32)
        Me.label3.TabIndex = 21
        Me.label3.Text = "Drag the vertical track bar to see the Blower and Tank Values change."
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(136, 40)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(392, 32)
        Me.label2.TabIndex = 20
        Me.label2.Text = "Use the track bars and radio buttons on this form to see how the Symbol Factory .N" & _
            "ET symbols can be animated."
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.label1.Location = New System.Drawing.Point(104, 16)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(445, 20)
        Me.label1.TabIndex = 19
        Me.label1.Text = "Symbol Factory .NET Visual Studio 2005 Example - VB"
        '
        'pictureBox1
        '
        Me.pictureBox1.Image = My.Resources.Resources.SYROZA_logo_76x35
        Me.pictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(80, 40)
        Me.pictureBox1.TabIndex = 18
        Me.pictureBox1.TabStop = False
        '
        'sfnetTank
        '
        Me.sfnetTank.AnalogIntValue1 = 0
        Me.sfnetTank.AnalogValue1 = 0
        Me.sfnetTank.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.sfnetTank.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.sfnetTank.BackColor = System.Drawing.Color.Transparent
        Me.sfnetTank.Band1Breakpoint = 0
        Me.sfnetTank.Band1Color = System.Drawing.Color.Empty
        Me.sfnetTank.Band1IntBreakpoint = 0
        Me.sfnetTank.Band2Breakpoint = 0
        Me.sfnetTank.Band2Color = System.Drawing.Color.Empty
        Me.sfnetTank.Band2IntBreakpoint = 0
        Me.sfnetTank.Band3Breakpoint = 0
        Me.sfnetTank.Band3Color = System.Drawing.Color.Empty
        Me.sfnetTank.Band3IntBreakpoint = 0
        Me.sfnetTank.Band4Breakpoint = 0
        Me.sfnetTank.Band4Color = System.Drawing.Color.Empty
        Me.sfnetTank.Band4IntBreakpoint = 0
        Me.sfnetTank.Band5Color = System.Drawing.Color.Empty
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTank.BlinkColor = System.Drawing.Color.Red
        Me.sfnetTank.Category = "1TANK.cat2"
        Me.sfnetTank.DebugData = New SymbolFactoryDotNet.DebugClass(resources.GetString("sfnetTank.DebugData"))
        Me.sfnetTank.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetTank.Location = New System.Drawing.Point(328, 96)
        Me.sfnetTank.Name = "sfnetTank"
        Me.sfnetTank.Size = New System.Drawing.Size(112, 200)
        Me.sfnetTank.Stretch = True
        Me.sfnetTank.SymbolHandle = 1718925109
        Me.sfnetTank.TabIndex = 31
        Me.sfnetTank.VisibleAnimationMode = CType(99, Long)
        '
        'textboxLevelInt
        '
        Me.textboxLevelInt.Location = New System.Drawing.Point(384, 208)
        Me.textboxLevelInt.Name = "textboxLevelInt"
        Me.textboxLevelInt.ReadOnly = True
        Me.textboxLevelInt.Size = New System.Drawing.Size(40, 20)
        Me.textboxLevelInt.TabIndex = 32
        '
        'sfnetValve
        '
        Me.sfnetValve.AnalogIntValue1 = 0
        Me.sfnetValve.AnalogValue1 = 0
        Me.sfnetValve.AnimationMode = SymbolFactoryNetEngine.AnimationModeOptions.ScaleUpDown
        Me.sfnetValve.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.sfnetValve.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.sfnetValve.BackColor = System.Drawing.Color.Transparent
        Me.sfnetValve.Band1Breakpoint = 0
        Me.sfnetValve.Band1Color = System.Drawing.Color.Lime
        Me.sfnetValve.Band1IntBreakpoint = 0
        Me.sfnetValve.Band1Style = SymbolFactoryNetEngine.BandStyleOptions.Stretch
        Me.sfnetValve.Band2Breakpoint = 0
        Me.sfnetValve.Band2Color = System.Drawing.Color.Red
        Me.sfnetValve.Band2IntBreakpoint = 0
        Me.sfnetValve.Band2Style = SymbolFactoryNetEngine.BandStyleOptions.Stretch
        Me.sfnetValve.Band3Breakpoint = 0
        Me.sfnetValve.Band3Color = System.Drawing.Color.Green
        Me.sfnetValve.Band3IntBreakpoint = 0
        Me.sfnetValve.Band4Breakpoint = 0
        Me.sfnetValve.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetValve.Band4IntBreakpoint = 0
        Me.sfnetValve.Band5Color = System.Drawing.Color.Red
        Me.sfnetValve.BandCount = CType(2, Short)
        Me.sfnetValve.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Stretch, System.Drawing.Color.Lime, ""))
        Me.sfnetValve.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Stretch, System.Drawing.Color.Red, ""))
        Me.sfnetValve.BlinkColor = System.Drawing.Color.Red
        Me.sfnetValve.Category = "1VLV.cat2"
        Me.sfnetValve.DebugData = New SymbolFactoryDotNet.DebugClass(resources.GetString("sfnetValve.DebugData"))
        Me.sfnetValve.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetValve.Location = New System.Drawing.Point(472, 168)
        Me.sfnetValve.Name = "sfnetValve"
        Me.sfnetValve.Size = New System.Drawing.Size(121, 121)
        Me.sfnetValve.SymbolHandle = 388779757
        Me.sfnetValve.TabIndex = 34
        Me.sfnetValve.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetTruck
        '
        Me.sfnetTruck.AnalogIntValue1 = 0
        Me.sfnetTruck.AnalogValue1 = 0
        Me.sfnetTruck.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.sfnetTruck.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.sfnetTruck.BackColor = System.Drawing.Color.Transparent
        Me.sfnetTruck.Band1Breakpoint = 0
        Me.sfnetTruck.Band1Color = System.Drawing.Color.Empty
        Me.sfnetTruck.Band1IntBreakpoint = 0
        Me.sfnetTruck.Band2Breakpoint = 0
        Me.sfnetTruck.Band2Color = System.Drawing.Color.Empty
        Me.sfnetTruck.Band2IntBreakpoint = 0
        Me.sfnetTruck.Band3Breakpoint = 0
        Me.sfnetTruck.Band3Color = System.Drawing.Color.Empty
        Me.sfnetTruck.Band3IntBreakpoint = 0
        Me.sfnetTruck.Band4Breakpoint = 0
        Me.sfnetTruck.Band4Color = System.Drawing.Color.Empty
        Me.sfnetTruck.Band4IntBreakpoint = 0
        Me.sfnetTruck.Band5Color = System.Drawing.Color.Empty
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Empty, ""))
        Me.sfnetTruck.BlinkColor = System.Drawing.Color.Red
        Me.sfnetTruck.Category = "1veh.cat2"
        Me.sfnetTruck.DebugData = New SymbolFactoryDotNet.DebugClass(resources.GetString("sfnetTruck.DebugData"))
        Me.sfnetTruck.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetTruck.Flip = SymbolFactoryNetEngine.FlipOptions.Horizontal
        Me.sfnetTruck.Location = New System.Drawing.Point(8, 328)
        Me.sfnetTruck.Name = "sfnetTruck"
        Me.sfnetTruck.Size = New System.Drawing.Size(136, 48)
        Me.sfnetTruck.Stretch = True
        Me.sfnetTruck.SymbolHandle = 1532173522
        Me.sfnetTruck.TabIndex = 35
        Me.sfnetTruck.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetBlower
        '
        Me.sfnetBlower.AnalogIntValue1 = 0
        Me.sfnetBlower.AnalogValue1 = 0
        Me.sfnetBlower.AnimationMode = SymbolFactoryNetEngine.AnimationModeOptions.VerticalTranslation
        Me.sfnetBlower.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.sfnetBlower.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.sfnetBlower.BackColor = System.Drawing.Color.Transparent
        Me.sfnetBlower.Band1Breakpoint = 90
        Me.sfnetBlower.Band1Color = System.Drawing.Color.Red
        Me.sfnetBlower.Band1Style = SymbolFactoryNetEngine.BandStyleOptions.TrimBottom
        Me.sfnetBlower.Band2Breakpoint = 80
        Me.sfnetBlower.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetBlower.Band2Style = SymbolFactoryNetEngine.BandStyleOptions.TrimBottom
        Me.sfnetBlower.Band3Breakpoint = 70
        Me.sfnetBlower.Band3Color = System.Drawing.Color.Green
        Me.sfnetBlower.Band3Style = SymbolFactoryNetEngine.BandStyleOptions.TrimBottom
        Me.sfnetBlower.Band4Breakpoint = 50
        Me.sfnetBlower.Band4Color = System.Drawing.Color.Blue
        Me.sfnetBlower.Band4Style = SymbolFactoryNetEngine.BandStyleOptions.Stretch
        Me.sfnetBlower.Band5Color = System.Drawing.Color.Red
        Me.sfnetBlower.Band5Style = SymbolFactoryNetEngine.BandStyleOptions.Stretch
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(90, 90, False, SymbolFactoryNetEngine.BandStyleOptions.TrimBottom, System.Drawing.Color.Red, "Band1"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(80, 80, False, SymbolFactoryNetEngine.BandStyleOptions.TrimBottom, System.Drawing.Color.Yellow, "Band2"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(70, 70, False, SymbolFactoryNetEngine.BandStyleOptions.TrimBottom, System.Drawing.Color.Green, "Band3"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(50, 50, False, SymbolFactoryNetEngine.BandStyleOptions.Stretch, System.Drawing.Color.Blue, "Band4"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(30, 30, False, SymbolFactoryNetEngine.BandStyleOptions.Stretch, System.Drawing.Color.Red, "Band5"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(20, 20, False, SymbolFactoryNetEngine.BandStyleOptions.Vertical, System.Drawing.Color.Yellow, "Band6"))
        Me.sfnetBlower.BandsCollection.Add(New SymbolFactoryNetEngine.Band(0, 0, False, SymbolFactoryNetEngine.BandStyleOptions.Blink, System.Drawing.Color.Red, "Band7"))
        Me.sfnetBlower.BlinkColor = System.Drawing.Color.Red
        Me.sfnetBlower.Category = "1PMP.cat2"
        Me.sfnetBlower.DebugData = New SymbolFactoryDotNet.DebugClass(resources.GetString("sfnetBlower.DebugData"))
        Me.sfnetBlower.FillColor = System.Drawing.Color.DarkGreen
        Me.sfnetBlower.Location = New System.Drawing.Point(27, 128)
        Me.sfnetBlower.Name = "sfnetBlower"
        Me.sfnetBlower.Size = New System.Drawing.Size(175, 148)
        Me.sfnetBlower.SymbolHandle = 26978524
        Me.sfnetBlower.TabIndex = 36
        Me.sfnetBlower.VisibleAnimationMode = CType(99, Long)
        '
        'sfnetCutaway
        '
        Me.sfnetCutaway.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.sfnetCutaway.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.sfnetCutaway.Band1Breakpoint = 90
        Me.sfnetCutaway.Band1Color = System.Drawing.Color.Red
        Me.sfnetCutaway.Band1Style = SymbolFactoryNetEngine.CutawayBandStyleOptions.TrimBottom
        Me.sfnetCutaway.Band2Breakpoint = 0
        Me.sfnetCutaway.Band2Color = System.Drawing.Color.Yellow
        Me.sfnetCutaway.Band2IntBreakpoint = 0
        Me.sfnetCutaway.Band3Breakpoint = 0
        Me.sfnetCutaway.Band3Color = System.Drawing.Color.Green
        Me.sfnetCutaway.Band3IntBreakpoint = 0
        Me.sfnetCutaway.Band4Breakpoint = 0
        Me.sfnetCutaway.Band4Color = System.Drawing.Color.Yellow
        Me.sfnetCutaway.Band4IntBreakpoint = 0
        Me.sfnetCutaway.Band4Style = SymbolFactoryNetEngine.CutawayBandStyleOptions.Stretch
        Me.sfnetCutaway.Band5Color = System.Drawing.Color.Red
        Me.sfnetCutaway.Band5Style = SymbolFactoryNetEngine.CutawayBandStyleOptions.Stretch
        Me.sfnetCutaway.BandCount = CType(2, Short)
        Me.sfnetCutaway.BandsCollection.Add(New SymbolFactoryNetEngine.CutawayBands(90, 90, False, SymbolFactoryNetEngine.CutawayBandStyleOptions.TrimBottom, System.Drawing.Color.Red, "Band1"))
        Me.sfnetCutaway.BandsCollection.Add(New SymbolFactoryNetEngine.CutawayBands(0, 0, False, SymbolFactoryNetEngine.CutawayBandStyleOptions.TrimBottom, System.Drawing.Color.Yellow, "Band2"))
        Me.sfnetCutaway.BlinkColor = System.Drawing.Color.Red
        Me.sfnetCutaway.EmptyColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.sfnetCutaway.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sfnetCutaway.Location = New System.Drawing.Point(348, 140)
        Me.sfnetCutaway.Name = "sfnetCutaway"
        Me.sfnetCutaway.Size = New System.Drawing.Size(30, 88)
        Me.sfnetCutaway.TabIndex = 37
        Me.sfnetCutaway.VisibleAnimationMode = CType(99, Long)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(631, 473)
        Me.Controls.Add(Me.sfnetCutaway)
        Me.Controls.Add(Me.sfnetBlower)
        Me.Controls.Add(Me.sfnetTruck)
        Me.Controls.Add(Me.sfnetValve)
        Me.Controls.Add(Me.textboxLevelInt)
        Me.Controls.Add(Me.buttonExit)
        Me.Controls.Add(Me.radiobuttonValveOff)
        Me.Controls.Add(Me.radiobuttonValveOn)
        Me.Controls.Add(Me.textboxLevelMin)
        Me.Controls.Add(Me.textboxLevelMax)
        Me.Controls.Add(Me.trackbarLevel)
        Me.Controls.Add(Me.trackbarTruck)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.sfnetTank)
        Me.Name = "Form1"
        Me.Text = "Symbol Factory .NET Visual Studio 2005 Example"
        CType(Me.trackbarLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackbarTruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetTank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetValve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetTruck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetBlower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfnetCutaway, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents buttonExit As System.Windows.Forms.Button
    Private WithEvents radiobuttonValveOff As System.Windows.Forms.RadioButton
    Private WithEvents radiobuttonValveOn As System.Windows.Forms.RadioButton
    Private WithEvents textboxLevelMin As System.Windows.Forms.TextBox
    Private WithEvents textboxLevelMax As System.Windows.Forms.TextBox
    Private WithEvents trackbarLevel As System.Windows.Forms.TrackBar
    Private WithEvents trackbarTruck As System.Windows.Forms.TrackBar
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sfnetTank As SymbolFactoryDotNet.StandardControl
    Private WithEvents textboxLevelInt As System.Windows.Forms.TextBox
    Friend WithEvents sfnetValve As SymbolFactoryDotNet.StandardControl
    Friend WithEvents sfnetTruck As SymbolFactoryDotNet.StandardControl
    Friend WithEvents sfnetBlower As SymbolFactoryDotNet.StandardControl
    Friend WithEvents sfnetCutaway As SymbolFactoryDotNet.CutawayControl

End Class
