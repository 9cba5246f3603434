<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txt_LedMilliCandles = New CustomControlsLib.MyTextBox
        Me.Label_W = New System.Windows.Forms.Label
        Me.Label_H = New System.Windows.Forms.Label
        Me.txt_LedBeamAngle = New CustomControlsLib.MyTextBox
        Me.Label_D = New System.Windows.Forms.Label
        Me.txt_LedVoltage = New CustomControlsLib.MyTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_LedCurrent = New CustomControlsLib.MyTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_LedEfficiency = New CustomControlsLib.MyTextBox
        Me.Label_F = New System.Windows.Forms.Label
        Me.txt_LedLumen = New CustomControlsLib.MyTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_LedPower = New CustomControlsLib.MyTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txt_LedLightPower = New CustomControlsLib.MyTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txt_LedLux = New CustomControlsLib.MyTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txt_ArrayBeamAngle = New CustomControlsLib.MyTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txt_ArrayVoltageDrop = New CustomControlsLib.MyTextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txt_ArrayResistorLosses = New CustomControlsLib.MyTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txt_ArrayEfficiency = New CustomControlsLib.MyTextBox
        Me.txt_ArraySupplyPower = New CustomControlsLib.MyTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt_ArraySupplyCurrent = New CustomControlsLib.MyTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_ArrayEquivalentIncandescentWatt = New CustomControlsLib.MyTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_ArrayLumens = New CustomControlsLib.MyTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_ArraySupplyVoltage = New CustomControlsLib.MyTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_ArrayResistors = New CustomControlsLib.MyTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_ArrayColumns = New CustomControlsLib.MyTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_ArrayRows = New CustomControlsLib.MyTextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Load = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Save = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_SaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instructions = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Doc1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Doc2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Istruzioni = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_ScaleDiMisura = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_ApparecchiDiMisura = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Tool_Open = New System.Windows.Forms.ToolStripButton
        Me.Tool_Save = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_Instructions = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_Doc1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_Doc2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_Istruzioni = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_ScaleDiMisura = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Tool_ApparecchiDiMisura = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_LedMilliCandles
        '
        Me.txt_LedMilliCandles.ArrowsIncrement = 1
        Me.txt_LedMilliCandles.BackColor = System.Drawing.Color.Azure
        Me.txt_LedMilliCandles.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedMilliCandles.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedMilliCandles.Increment = 0.1
        Me.txt_LedMilliCandles.Location = New System.Drawing.Point(238, 182)
        Me.txt_LedMilliCandles.MaxValue = 999999999999
        Me.txt_LedMilliCandles.MinValue = 0
        Me.txt_LedMilliCandles.Name = "txt_LedMilliCandles"
        Me.txt_LedMilliCandles.NumericValue = 18000
        Me.txt_LedMilliCandles.NumericValueInteger = 18000
        Me.txt_LedMilliCandles.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedMilliCandles.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedMilliCandles.RoundingStep = 0
        Me.txt_LedMilliCandles.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedMilliCandles.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedMilliCandles.SuppressZeros = True
        Me.txt_LedMilliCandles.TabIndex = 1
        Me.txt_LedMilliCandles.Text = "18000"
        Me.txt_LedMilliCandles.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_W
        '
        Me.Label_W.AutoSize = True
        Me.Label_W.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_W.Location = New System.Drawing.Point(22, 185)
        Me.Label_W.Name = "Label_W"
        Me.Label_W.Size = New System.Drawing.Size(81, 16)
        Me.Label_W.TabIndex = 2
        Me.Label_W.Text = "Millicandles"
        '
        'Label_H
        '
        Me.Label_H.AutoSize = True
        Me.Label_H.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_H.Location = New System.Drawing.Point(22, 158)
        Me.Label_H.Name = "Label_H"
        Me.Label_H.Size = New System.Drawing.Size(84, 16)
        Me.Label_H.TabIndex = 5
        Me.Label_H.Text = "Beam Angle"
        '
        'txt_LedBeamAngle
        '
        Me.txt_LedBeamAngle.ArrowsIncrement = 1
        Me.txt_LedBeamAngle.BackColor = System.Drawing.Color.Azure
        Me.txt_LedBeamAngle.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedBeamAngle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedBeamAngle.Increment = 0.1
        Me.txt_LedBeamAngle.Location = New System.Drawing.Point(238, 155)
        Me.txt_LedBeamAngle.MaxValue = 360
        Me.txt_LedBeamAngle.MinValue = 1
        Me.txt_LedBeamAngle.Name = "txt_LedBeamAngle"
        Me.txt_LedBeamAngle.NumericValue = 20
        Me.txt_LedBeamAngle.NumericValueInteger = 20
        Me.txt_LedBeamAngle.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedBeamAngle.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedBeamAngle.RoundingStep = 0
        Me.txt_LedBeamAngle.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedBeamAngle.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedBeamAngle.SuppressZeros = True
        Me.txt_LedBeamAngle.TabIndex = 4
        Me.txt_LedBeamAngle.Text = "20"
        Me.txt_LedBeamAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_D
        '
        Me.Label_D.AutoSize = True
        Me.Label_D.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D.Location = New System.Drawing.Point(22, 317)
        Me.Label_D.Name = "Label_D"
        Me.Label_D.Size = New System.Drawing.Size(107, 16)
        Me.Label_D.TabIndex = 8
        Me.Label_D.Text = "Supply Voltage"
        '
        'txt_LedVoltage
        '
        Me.txt_LedVoltage.ArrowsIncrement = 0.1
        Me.txt_LedVoltage.BackColor = System.Drawing.Color.Azure
        Me.txt_LedVoltage.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedVoltage.Decimals = 2
        Me.txt_LedVoltage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedVoltage.Increment = 0.001
        Me.txt_LedVoltage.Location = New System.Drawing.Point(238, 314)
        Me.txt_LedVoltage.MaxValue = 999999999999
        Me.txt_LedVoltage.MinValue = 0
        Me.txt_LedVoltage.Name = "txt_LedVoltage"
        Me.txt_LedVoltage.NumericValue = 3.2
        Me.txt_LedVoltage.NumericValueInteger = 3
        Me.txt_LedVoltage.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedVoltage.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedVoltage.RoundingStep = 0
        Me.txt_LedVoltage.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedVoltage.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedVoltage.SuppressZeros = True
        Me.txt_LedVoltage.TabIndex = 7
        Me.txt_LedVoltage.Text = "3.2"
        Me.txt_LedVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Supply Current"
        '
        'txt_LedCurrent
        '
        Me.txt_LedCurrent.ArrowsIncrement = 1
        Me.txt_LedCurrent.BackColor = System.Drawing.Color.Azure
        Me.txt_LedCurrent.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedCurrent.Decimals = 2
        Me.txt_LedCurrent.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedCurrent.Increment = 0.001
        Me.txt_LedCurrent.Location = New System.Drawing.Point(238, 341)
        Me.txt_LedCurrent.MaxValue = 999999999999
        Me.txt_LedCurrent.MinValue = 0
        Me.txt_LedCurrent.Name = "txt_LedCurrent"
        Me.txt_LedCurrent.NumericValue = 20
        Me.txt_LedCurrent.NumericValueInteger = 20
        Me.txt_LedCurrent.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedCurrent.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedCurrent.RoundingStep = 0
        Me.txt_LedCurrent.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedCurrent.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedCurrent.SuppressZeros = True
        Me.txt_LedCurrent.TabIndex = 10
        Me.txt_LedCurrent.Text = "20"
        Me.txt_LedCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 422)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Efficiency"
        '
        'txt_LedEfficiency
        '
        Me.txt_LedEfficiency.ArrowsIncrement = 0
        Me.txt_LedEfficiency.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_LedEfficiency.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedEfficiency.Decimals = 2
        Me.txt_LedEfficiency.Enabled = False
        Me.txt_LedEfficiency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedEfficiency.Increment = 0.1
        Me.txt_LedEfficiency.Location = New System.Drawing.Point(239, 419)
        Me.txt_LedEfficiency.MaxValue = 999999999999
        Me.txt_LedEfficiency.MinValue = 0
        Me.txt_LedEfficiency.Name = "txt_LedEfficiency"
        Me.txt_LedEfficiency.NumericValue = 0
        Me.txt_LedEfficiency.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedEfficiency.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedEfficiency.RoundingStep = 0
        Me.txt_LedEfficiency.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedEfficiency.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedEfficiency.SuppressZeros = True
        Me.txt_LedEfficiency.TabIndex = 17
        Me.txt_LedEfficiency.Text = "0"
        Me.txt_LedEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_F
        '
        Me.Label_F.AutoSize = True
        Me.Label_F.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_F.Location = New System.Drawing.Point(22, 239)
        Me.Label_F.Name = "Label_F"
        Me.Label_F.Size = New System.Drawing.Size(50, 16)
        Me.Label_F.TabIndex = 21
        Me.Label_F.Text = "Lumen"
        '
        'txt_LedLumen
        '
        Me.txt_LedLumen.ArrowsIncrement = 0.001
        Me.txt_LedLumen.BackColor = System.Drawing.Color.Azure
        Me.txt_LedLumen.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedLumen.Decimals = 3
        Me.txt_LedLumen.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedLumen.Increment = 0.001
        Me.txt_LedLumen.Location = New System.Drawing.Point(239, 236)
        Me.txt_LedLumen.MaxValue = 999999999999
        Me.txt_LedLumen.MinValue = 0
        Me.txt_LedLumen.Name = "txt_LedLumen"
        Me.txt_LedLumen.NumericValue = 0
        Me.txt_LedLumen.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedLumen.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedLumen.RoundingStep = 0
        Me.txt_LedLumen.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedLumen.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedLumen.SuppressZeros = True
        Me.txt_LedLumen.TabIndex = 20
        Me.txt_LedLumen.Text = "0"
        Me.txt_LedLumen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 371)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Supply Power"
        '
        'txt_LedPower
        '
        Me.txt_LedPower.ArrowsIncrement = 1
        Me.txt_LedPower.BackColor = System.Drawing.Color.Azure
        Me.txt_LedPower.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedPower.Decimals = 3
        Me.txt_LedPower.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedPower.Increment = 0.001
        Me.txt_LedPower.Location = New System.Drawing.Point(239, 368)
        Me.txt_LedPower.MaxValue = 999999999999
        Me.txt_LedPower.MinValue = 0
        Me.txt_LedPower.Name = "txt_LedPower"
        Me.txt_LedPower.NumericValue = 0
        Me.txt_LedPower.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedPower.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedPower.RoundingStep = 0
        Me.txt_LedPower.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedPower.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedPower.SuppressZeros = True
        Me.txt_LedPower.TabIndex = 23
        Me.txt_LedPower.Text = "0"
        Me.txt_LedPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txt_LedLightPower)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txt_LedLux)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.txt_LedPower)
        Me.GroupBox1.Controls.Add(Me.Label_F)
        Me.GroupBox1.Controls.Add(Me.txt_LedLumen)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_LedEfficiency)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_LedCurrent)
        Me.GroupBox1.Controls.Add(Me.Label_D)
        Me.GroupBox1.Controls.Add(Me.txt_LedVoltage)
        Me.GroupBox1.Controls.Add(Me.Label_H)
        Me.GroupBox1.Controls.Add(Me.txt_LedBeamAngle)
        Me.GroupBox1.Controls.Add(Me.Label_W)
        Me.GroupBox1.Controls.Add(Me.txt_LedMilliCandles)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(345, 459)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Single Led Params"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(149, 266)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 16)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "( milliwatt )"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(22, 266)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "Light Power"
        '
        'txt_LedLightPower
        '
        Me.txt_LedLightPower.ArrowsIncrement = 0.001
        Me.txt_LedLightPower.BackColor = System.Drawing.Color.Azure
        Me.txt_LedLightPower.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedLightPower.Decimals = 3
        Me.txt_LedLightPower.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedLightPower.Increment = 0.001
        Me.txt_LedLightPower.Location = New System.Drawing.Point(239, 263)
        Me.txt_LedLightPower.MaxValue = 999999999999
        Me.txt_LedLightPower.MinValue = 0
        Me.txt_LedLightPower.Name = "txt_LedLightPower"
        Me.txt_LedLightPower.NumericValue = 0
        Me.txt_LedLightPower.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedLightPower.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedLightPower.RoundingStep = 0
        Me.txt_LedLightPower.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedLightPower.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedLightPower.SuppressZeros = True
        Me.txt_LedLightPower.TabIndex = 41
        Me.txt_LedLightPower.Text = "0"
        Me.txt_LedLightPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(118, 422)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 16)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "( lumen / watt )"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(149, 371)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 16)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "( milliwatt )"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(183, 344)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "( mA )"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(177, 317)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "( Volt )"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(189, 239)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 16)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "( lm )"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(185, 212)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 16)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "( lux )"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(176, 185)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 16)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "( mcd )"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(179, 158)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 16)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "( deg )"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 212)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(142, 16)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "Lux (meter-candles)"
        '
        'txt_LedLux
        '
        Me.txt_LedLux.ArrowsIncrement = 0.001
        Me.txt_LedLux.BackColor = System.Drawing.Color.Azure
        Me.txt_LedLux.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_LedLux.Decimals = 3
        Me.txt_LedLux.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LedLux.Increment = 0.001
        Me.txt_LedLux.Location = New System.Drawing.Point(239, 209)
        Me.txt_LedLux.MaxValue = 999999999999
        Me.txt_LedLux.MinValue = 0
        Me.txt_LedLux.Name = "txt_LedLux"
        Me.txt_LedLux.NumericValue = 0
        Me.txt_LedLux.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_LedLux.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_LedLux.RoundingStep = 0
        Me.txt_LedLux.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_LedLux.Size = New System.Drawing.Size(77, 23)
        Me.txt_LedLux.SuppressZeros = True
        Me.txt_LedLux.TabIndex = 25
        Me.txt_LedLux.Text = "0"
        Me.txt_LedLux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(10, 32)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(326, 93)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Cornsilk
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayBeamAngle)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayVoltageDrop)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayResistorLosses)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayEfficiency)
        Me.GroupBox2.Controls.Add(Me.txt_ArraySupplyPower)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txt_ArraySupplyCurrent)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayEquivalentIncandescentWatt)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayLumens)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txt_ArraySupplyVoltage)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayResistors)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayColumns)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txt_ArrayRows)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(361, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(422, 459)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Array Params"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(250, 223)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 16)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = " ( deg )"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(25, 223)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(124, 16)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Array Beam Angle"
        '
        'txt_ArrayBeamAngle
        '
        Me.txt_ArrayBeamAngle.ArrowsIncrement = 1
        Me.txt_ArrayBeamAngle.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArrayBeamAngle.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayBeamAngle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayBeamAngle.Increment = 0.1
        Me.txt_ArrayBeamAngle.Location = New System.Drawing.Point(317, 220)
        Me.txt_ArrayBeamAngle.MaxValue = 360
        Me.txt_ArrayBeamAngle.MinValue = 1
        Me.txt_ArrayBeamAngle.Name = "txt_ArrayBeamAngle"
        Me.txt_ArrayBeamAngle.NumericValue = 20
        Me.txt_ArrayBeamAngle.NumericValueInteger = 20
        Me.txt_ArrayBeamAngle.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayBeamAngle.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayBeamAngle.RoundingStep = 0
        Me.txt_ArrayBeamAngle.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayBeamAngle.Size = New System.Drawing.Size(74, 23)
        Me.txt_ArrayBeamAngle.SuppressZeros = True
        Me.txt_ArrayBeamAngle.TabIndex = 37
        Me.txt_ArrayBeamAngle.Text = "20"
        Me.txt_ArrayBeamAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(94, 37)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 16)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "( ohm )"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(95, 63)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 16)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "( volt )"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 16)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "V-Drop"
        '
        'txt_ArrayVoltageDrop
        '
        Me.txt_ArrayVoltageDrop.ArrowsIncrement = 0.1
        Me.txt_ArrayVoltageDrop.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArrayVoltageDrop.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayVoltageDrop.Decimals = 3
        Me.txt_ArrayVoltageDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayVoltageDrop.Increment = 0.01
        Me.txt_ArrayVoltageDrop.Location = New System.Drawing.Point(151, 60)
        Me.txt_ArrayVoltageDrop.MaxValue = 999999999999
        Me.txt_ArrayVoltageDrop.MinValue = 0
        Me.txt_ArrayVoltageDrop.Name = "txt_ArrayVoltageDrop"
        Me.txt_ArrayVoltageDrop.NumericValue = 0
        Me.txt_ArrayVoltageDrop.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayVoltageDrop.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayVoltageDrop.RoundingStep = 0
        Me.txt_ArrayVoltageDrop.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayVoltageDrop.Size = New System.Drawing.Size(63, 23)
        Me.txt_ArrayVoltageDrop.SuppressZeros = True
        Me.txt_ArrayVoltageDrop.TabIndex = 33
        Me.txt_ArrayVoltageDrop.Text = "0"
        Me.txt_ArrayVoltageDrop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(256, 197)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 16)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "( volt )"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(250, 323)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(61, 16)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "( watt )"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(250, 296)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 16)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "( watt )"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(261, 269)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 16)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "( mA )"
        '
        'txt_ArrayResistorLosses
        '
        Me.txt_ArrayResistorLosses.ArrowsIncrement = 0
        Me.txt_ArrayResistorLosses.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArrayResistorLosses.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayResistorLosses.Decimals = 3
        Me.txt_ArrayResistorLosses.Enabled = False
        Me.txt_ArrayResistorLosses.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayResistorLosses.Increment = 0.01
        Me.txt_ArrayResistorLosses.Location = New System.Drawing.Point(317, 320)
        Me.txt_ArrayResistorLosses.MaxValue = 999999999999
        Me.txt_ArrayResistorLosses.MinValue = 0
        Me.txt_ArrayResistorLosses.Name = "txt_ArrayResistorLosses"
        Me.txt_ArrayResistorLosses.NumericValue = 0
        Me.txt_ArrayResistorLosses.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayResistorLosses.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayResistorLosses.RoundingStep = 0
        Me.txt_ArrayResistorLosses.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayResistorLosses.Size = New System.Drawing.Size(74, 23)
        Me.txt_ArrayResistorLosses.SuppressZeros = True
        Me.txt_ArrayResistorLosses.TabIndex = 28
        Me.txt_ArrayResistorLosses.Text = "0"
        Me.txt_ArrayResistorLosses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(25, 323)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(148, 16)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Total Resistor Losses"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(196, 422)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 16)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "( lumen / watt )"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(25, 422)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Array Efficiency"
        '
        'txt_ArrayEfficiency
        '
        Me.txt_ArrayEfficiency.ArrowsIncrement = 0
        Me.txt_ArrayEfficiency.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArrayEfficiency.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayEfficiency.Decimals = 3
        Me.txt_ArrayEfficiency.Enabled = False
        Me.txt_ArrayEfficiency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayEfficiency.Increment = 0.0001
        Me.txt_ArrayEfficiency.Location = New System.Drawing.Point(317, 419)
        Me.txt_ArrayEfficiency.MaxValue = 999999999999
        Me.txt_ArrayEfficiency.MinValue = 0
        Me.txt_ArrayEfficiency.Name = "txt_ArrayEfficiency"
        Me.txt_ArrayEfficiency.NumericValue = 0
        Me.txt_ArrayEfficiency.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayEfficiency.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayEfficiency.RoundingStep = 0
        Me.txt_ArrayEfficiency.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayEfficiency.Size = New System.Drawing.Size(77, 23)
        Me.txt_ArrayEfficiency.SuppressZeros = True
        Me.txt_ArrayEfficiency.TabIndex = 24
        Me.txt_ArrayEfficiency.Text = "0"
        Me.txt_ArrayEfficiency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_ArraySupplyPower
        '
        Me.txt_ArraySupplyPower.ArrowsIncrement = 0
        Me.txt_ArraySupplyPower.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArraySupplyPower.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArraySupplyPower.Decimals = 3
        Me.txt_ArraySupplyPower.Enabled = False
        Me.txt_ArraySupplyPower.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArraySupplyPower.Increment = 0.01
        Me.txt_ArraySupplyPower.Location = New System.Drawing.Point(317, 293)
        Me.txt_ArraySupplyPower.MaxValue = 999999999999
        Me.txt_ArraySupplyPower.MinValue = 0
        Me.txt_ArraySupplyPower.Name = "txt_ArraySupplyPower"
        Me.txt_ArraySupplyPower.NumericValue = 0
        Me.txt_ArraySupplyPower.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyPower.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArraySupplyPower.RoundingStep = 0
        Me.txt_ArraySupplyPower.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyPower.Size = New System.Drawing.Size(74, 23)
        Me.txt_ArraySupplyPower.SuppressZeros = True
        Me.txt_ArraySupplyPower.TabIndex = 23
        Me.txt_ArraySupplyPower.Text = "0"
        Me.txt_ArraySupplyPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(25, 296)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 16)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Array Supply Power"
        '
        'txt_ArraySupplyCurrent
        '
        Me.txt_ArraySupplyCurrent.ArrowsIncrement = 0
        Me.txt_ArraySupplyCurrent.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArraySupplyCurrent.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArraySupplyCurrent.Decimals = 3
        Me.txt_ArraySupplyCurrent.Enabled = False
        Me.txt_ArraySupplyCurrent.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArraySupplyCurrent.Increment = 0.1
        Me.txt_ArraySupplyCurrent.Location = New System.Drawing.Point(317, 266)
        Me.txt_ArraySupplyCurrent.MaxValue = 999999999999
        Me.txt_ArraySupplyCurrent.MinValue = 0
        Me.txt_ArraySupplyCurrent.Name = "txt_ArraySupplyCurrent"
        Me.txt_ArraySupplyCurrent.NumericValue = 0
        Me.txt_ArraySupplyCurrent.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyCurrent.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArraySupplyCurrent.RoundingStep = 0
        Me.txt_ArraySupplyCurrent.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyCurrent.Size = New System.Drawing.Size(74, 23)
        Me.txt_ArraySupplyCurrent.SuppressZeros = True
        Me.txt_ArraySupplyCurrent.TabIndex = 21
        Me.txt_ArraySupplyCurrent.Text = "0"
        Me.txt_ArraySupplyCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 269)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 16)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Array Supply Current"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(245, 395)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = " ( watt )"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(231, 368)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = " ( lumens )"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 395)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(204, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Equivalent incandescent lamp"
        '
        'txt_ArrayEquivalentIncandescentWatt
        '
        Me.txt_ArrayEquivalentIncandescentWatt.ArrowsIncrement = 0
        Me.txt_ArrayEquivalentIncandescentWatt.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArrayEquivalentIncandescentWatt.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayEquivalentIncandescentWatt.Decimals = 3
        Me.txt_ArrayEquivalentIncandescentWatt.Enabled = False
        Me.txt_ArrayEquivalentIncandescentWatt.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayEquivalentIncandescentWatt.Increment = 0.0001
        Me.txt_ArrayEquivalentIncandescentWatt.Location = New System.Drawing.Point(317, 392)
        Me.txt_ArrayEquivalentIncandescentWatt.MaxValue = 999999999999
        Me.txt_ArrayEquivalentIncandescentWatt.MinValue = 0
        Me.txt_ArrayEquivalentIncandescentWatt.Name = "txt_ArrayEquivalentIncandescentWatt"
        Me.txt_ArrayEquivalentIncandescentWatt.NumericValue = 0
        Me.txt_ArrayEquivalentIncandescentWatt.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayEquivalentIncandescentWatt.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayEquivalentIncandescentWatt.RoundingStep = 0
        Me.txt_ArrayEquivalentIncandescentWatt.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayEquivalentIncandescentWatt.Size = New System.Drawing.Size(77, 23)
        Me.txt_ArrayEquivalentIncandescentWatt.SuppressZeros = True
        Me.txt_ArrayEquivalentIncandescentWatt.TabIndex = 16
        Me.txt_ArrayEquivalentIncandescentWatt.Text = "0"
        Me.txt_ArrayEquivalentIncandescentWatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(25, 368)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Array light output"
        '
        'txt_ArrayLumens
        '
        Me.txt_ArrayLumens.ArrowsIncrement = 0
        Me.txt_ArrayLumens.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_ArrayLumens.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayLumens.Decimals = 3
        Me.txt_ArrayLumens.Enabled = False
        Me.txt_ArrayLumens.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayLumens.Increment = 0.0001
        Me.txt_ArrayLumens.Location = New System.Drawing.Point(317, 365)
        Me.txt_ArrayLumens.MaxValue = 999999999999
        Me.txt_ArrayLumens.MinValue = 0
        Me.txt_ArrayLumens.Name = "txt_ArrayLumens"
        Me.txt_ArrayLumens.NumericValue = 0
        Me.txt_ArrayLumens.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayLumens.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayLumens.RoundingStep = 0
        Me.txt_ArrayLumens.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayLumens.Size = New System.Drawing.Size(77, 23)
        Me.txt_ArrayLumens.SuppressZeros = True
        Me.txt_ArrayLumens.TabIndex = 14
        Me.txt_ArrayLumens.Text = "0"
        Me.txt_ArrayLumens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(25, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Array Supply Voltage"
        '
        'txt_ArraySupplyVoltage
        '
        Me.txt_ArraySupplyVoltage.ArrowsIncrement = 0.1
        Me.txt_ArraySupplyVoltage.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArraySupplyVoltage.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArraySupplyVoltage.Decimals = 3
        Me.txt_ArraySupplyVoltage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArraySupplyVoltage.Increment = 0.1
        Me.txt_ArraySupplyVoltage.Location = New System.Drawing.Point(316, 193)
        Me.txt_ArraySupplyVoltage.MaxValue = 999999999999
        Me.txt_ArraySupplyVoltage.MinValue = 0
        Me.txt_ArraySupplyVoltage.Name = "txt_ArraySupplyVoltage"
        Me.txt_ArraySupplyVoltage.NumericValue = 0
        Me.txt_ArraySupplyVoltage.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyVoltage.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArraySupplyVoltage.RoundingStep = 0
        Me.txt_ArraySupplyVoltage.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArraySupplyVoltage.Size = New System.Drawing.Size(75, 23)
        Me.txt_ArraySupplyVoltage.SuppressZeros = True
        Me.txt_ArraySupplyVoltage.TabIndex = 12
        Me.txt_ArraySupplyVoltage.Text = "0"
        Me.txt_ArraySupplyVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Resistance"
        '
        'txt_ArrayResistors
        '
        Me.txt_ArrayResistors.ArrowsIncrement = 1
        Me.txt_ArrayResistors.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArrayResistors.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayResistors.Decimals = 3
        Me.txt_ArrayResistors.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayResistors.Increment = 0.1
        Me.txt_ArrayResistors.Location = New System.Drawing.Point(151, 34)
        Me.txt_ArrayResistors.MaxValue = 999999999999
        Me.txt_ArrayResistors.MinValue = 0
        Me.txt_ArrayResistors.Name = "txt_ArrayResistors"
        Me.txt_ArrayResistors.NumericValue = 120
        Me.txt_ArrayResistors.NumericValueInteger = 120
        Me.txt_ArrayResistors.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayResistors.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayResistors.RoundingStep = 0
        Me.txt_ArrayResistors.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayResistors.Size = New System.Drawing.Size(63, 23)
        Me.txt_ArrayResistors.SuppressZeros = True
        Me.txt_ArrayResistors.TabIndex = 10
        Me.txt_ArrayResistors.Text = "120"
        Me.txt_ArrayResistors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "N Columns"
        '
        'txt_ArrayColumns
        '
        Me.txt_ArrayColumns.ArrowsIncrement = 1
        Me.txt_ArrayColumns.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArrayColumns.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayColumns.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayColumns.Increment = 0.1
        Me.txt_ArrayColumns.Location = New System.Drawing.Point(152, 153)
        Me.txt_ArrayColumns.MaxValue = 999999999999
        Me.txt_ArrayColumns.MinValue = 1
        Me.txt_ArrayColumns.Name = "txt_ArrayColumns"
        Me.txt_ArrayColumns.NumericValue = 1
        Me.txt_ArrayColumns.NumericValueInteger = 1
        Me.txt_ArrayColumns.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayColumns.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayColumns.RoundingStep = 0
        Me.txt_ArrayColumns.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayColumns.Size = New System.Drawing.Size(62, 23)
        Me.txt_ArrayColumns.SuppressZeros = True
        Me.txt_ArrayColumns.TabIndex = 8
        Me.txt_ArrayColumns.Text = "1"
        Me.txt_ArrayColumns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "N-Led per Column"
        '
        'txt_ArrayRows
        '
        Me.txt_ArrayRows.ArrowsIncrement = 1
        Me.txt_ArrayRows.BackColor = System.Drawing.Color.AliceBlue
        Me.txt_ArrayRows.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_ArrayRows.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ArrayRows.Increment = 0.1
        Me.txt_ArrayRows.Location = New System.Drawing.Point(151, 111)
        Me.txt_ArrayRows.MaxValue = 999999999999
        Me.txt_ArrayRows.MinValue = 1
        Me.txt_ArrayRows.Name = "txt_ArrayRows"
        Me.txt_ArrayRows.NumericValue = 3
        Me.txt_ArrayRows.NumericValueInteger = 3
        Me.txt_ArrayRows.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_ArrayRows.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_ArrayRows.RoundingStep = 0
        Me.txt_ArrayRows.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_ArrayRows.Size = New System.Drawing.Size(63, 23)
        Me.txt_ArrayRows.SuppressZeros = True
        Me.txt_ArrayRows.TabIndex = 6
        Me.txt_ArrayRows.Text = "3"
        Me.txt_ArrayRows.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(224, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(189, 162)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File, Me.Menu_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(790, 24)
        Me.MenuStrip1.TabIndex = 27
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Load, Me.Menu_Save, Me.Menu_SaveAs})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Size = New System.Drawing.Size(37, 20)
        Me.Menu_File.Text = "File"
        '
        'Menu_Load
        '
        Me.Menu_Load.Image = CType(resources.GetObject("Menu_Load.Image"), System.Drawing.Image)
        Me.Menu_Load.Name = "Menu_Load"
        Me.Menu_Load.Size = New System.Drawing.Size(112, 22)
        Me.Menu_Load.Text = "Load"
        '
        'Menu_Save
        '
        Me.Menu_Save.Image = CType(resources.GetObject("Menu_Save.Image"), System.Drawing.Image)
        Me.Menu_Save.Name = "Menu_Save"
        Me.Menu_Save.Size = New System.Drawing.Size(112, 22)
        Me.Menu_Save.Text = "Save"
        '
        'Menu_SaveAs
        '
        Me.Menu_SaveAs.Name = "Menu_SaveAs"
        Me.Menu_SaveAs.Size = New System.Drawing.Size(112, 22)
        Me.Menu_SaveAs.Text = "Save as"
        '
        'Menu_Help
        '
        Me.Menu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Instructions, Me.Menu_Doc1, Me.Menu_Doc2, Me.ToolStripSeparator5, Me.Menu_Istruzioni, Me.Menu_ScaleDiMisura, Me.Menu_ApparecchiDiMisura, Me.ToolStripSeparator4, Me.Menu_About})
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(44, 20)
        Me.Menu_Help.Text = "Help"
        '
        'Menu_Instructions
        '
        Me.Menu_Instructions.Image = CType(resources.GetObject("Menu_Instructions.Image"), System.Drawing.Image)
        Me.Menu_Instructions.Name = "Menu_Instructions"
        Me.Menu_Instructions.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Instructions.Text = "Instructions"
        '
        'Menu_Doc1
        '
        Me.Menu_Doc1.Image = CType(resources.GetObject("Menu_Doc1.Image"), System.Drawing.Image)
        Me.Menu_Doc1.Name = "Menu_Doc1"
        Me.Menu_Doc1.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Doc1.Text = "Measuring scales"
        '
        'Menu_Doc2
        '
        Me.Menu_Doc2.Image = CType(resources.GetObject("Menu_Doc2.Image"), System.Drawing.Image)
        Me.Menu_Doc2.Name = "Menu_Doc2"
        Me.Menu_Doc2.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Doc2.Text = "Measuring devices"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(183, 6)
        '
        'Menu_Istruzioni
        '
        Me.Menu_Istruzioni.Image = CType(resources.GetObject("Menu_Istruzioni.Image"), System.Drawing.Image)
        Me.Menu_Istruzioni.Name = "Menu_Istruzioni"
        Me.Menu_Istruzioni.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Istruzioni.Text = "Istruzioni"
        '
        'Menu_ScaleDiMisura
        '
        Me.Menu_ScaleDiMisura.Image = CType(resources.GetObject("Menu_ScaleDiMisura.Image"), System.Drawing.Image)
        Me.Menu_ScaleDiMisura.Name = "Menu_ScaleDiMisura"
        Me.Menu_ScaleDiMisura.Size = New System.Drawing.Size(186, 22)
        Me.Menu_ScaleDiMisura.Text = "Scale di misura"
        '
        'Menu_ApparecchiDiMisura
        '
        Me.Menu_ApparecchiDiMisura.Image = CType(resources.GetObject("Menu_ApparecchiDiMisura.Image"), System.Drawing.Image)
        Me.Menu_ApparecchiDiMisura.Name = "Menu_ApparecchiDiMisura"
        Me.Menu_ApparecchiDiMisura.Size = New System.Drawing.Size(186, 22)
        Me.Menu_ApparecchiDiMisura.Text = "Apparecchi di misura"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(183, 6)
        '
        'Menu_About
        '
        Me.Menu_About.Image = CType(resources.GetObject("Menu_About.Image"), System.Drawing.Image)
        Me.Menu_About.Name = "Menu_About"
        Me.Menu_About.Size = New System.Drawing.Size(186, 22)
        Me.Menu_About.Text = "About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Open, Me.Tool_Save, Me.ToolStripSeparator10, Me.Tool_Instructions, Me.ToolStripSeparator1, Me.Tool_Doc1, Me.ToolStripSeparator2, Me.Tool_Doc2, Me.ToolStripSeparator8, Me.Tool_Istruzioni, Me.ToolStripSeparator7, Me.Tool_ScaleDiMisura, Me.ToolStripSeparator6, Me.Tool_ApparecchiDiMisura, Me.ToolStripSeparator3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(790, 25)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Tool_Open
        '
        Me.Tool_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tool_Open.Image = CType(resources.GetObject("Tool_Open.Image"), System.Drawing.Image)
        Me.Tool_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Open.Name = "Tool_Open"
        Me.Tool_Open.Size = New System.Drawing.Size(23, 22)
        Me.Tool_Open.Text = "Load"
        '
        'Tool_Save
        '
        Me.Tool_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tool_Save.Image = CType(resources.GetObject("Tool_Save.Image"), System.Drawing.Image)
        Me.Tool_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Save.Name = "Tool_Save"
        Me.Tool_Save.Size = New System.Drawing.Size(23, 22)
        Me.Tool_Save.Text = "Save"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_Instructions
        '
        Me.Tool_Instructions.Image = CType(resources.GetObject("Tool_Instructions.Image"), System.Drawing.Image)
        Me.Tool_Instructions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tool_Instructions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Instructions.Name = "Tool_Instructions"
        Me.Tool_Instructions.Size = New System.Drawing.Size(89, 22)
        Me.Tool_Instructions.Text = "Instructions"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_Doc1
        '
        Me.Tool_Doc1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tool_Doc1.Image = CType(resources.GetObject("Tool_Doc1.Image"), System.Drawing.Image)
        Me.Tool_Doc1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Doc1.Name = "Tool_Doc1"
        Me.Tool_Doc1.Size = New System.Drawing.Size(101, 22)
        Me.Tool_Doc1.Text = "Measuring scales"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_Doc2
        '
        Me.Tool_Doc2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tool_Doc2.Image = CType(resources.GetObject("Tool_Doc2.Image"), System.Drawing.Image)
        Me.Tool_Doc2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Doc2.Name = "Tool_Doc2"
        Me.Tool_Doc2.Size = New System.Drawing.Size(109, 22)
        Me.Tool_Doc2.Text = "Measuring devices"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_Istruzioni
        '
        Me.Tool_Istruzioni.Image = CType(resources.GetObject("Tool_Istruzioni.Image"), System.Drawing.Image)
        Me.Tool_Istruzioni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Tool_Istruzioni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Istruzioni.Name = "Tool_Istruzioni"
        Me.Tool_Istruzioni.Size = New System.Drawing.Size(75, 22)
        Me.Tool_Istruzioni.Text = "Istruzioni"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_ScaleDiMisura
        '
        Me.Tool_ScaleDiMisura.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tool_ScaleDiMisura.Image = CType(resources.GetObject("Tool_ScaleDiMisura.Image"), System.Drawing.Image)
        Me.Tool_ScaleDiMisura.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_ScaleDiMisura.Name = "Tool_ScaleDiMisura"
        Me.Tool_ScaleDiMisura.Size = New System.Drawing.Size(90, 22)
        Me.Tool_ScaleDiMisura.Text = "Scale di misura"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'Tool_ApparecchiDiMisura
        '
        Me.Tool_ApparecchiDiMisura.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tool_ApparecchiDiMisura.Image = CType(resources.GetObject("Tool_ApparecchiDiMisura.Image"), System.Drawing.Image)
        Me.Tool_ApparecchiDiMisura.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_ApparecchiDiMisura.Name = "Tool_ApparecchiDiMisura"
        Me.Tool_ApparecchiDiMisura.Size = New System.Drawing.Size(123, 22)
        Me.Tool_ApparecchiDiMisura.Text = "Apparecchi di misura"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(790, 520)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pribevel - Led Array Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_LedMilliCandles As CustomControlsLib.MyTextBox
    Friend WithEvents Label_W As System.Windows.Forms.Label
    Friend WithEvents Label_H As System.Windows.Forms.Label
    Friend WithEvents txt_LedBeamAngle As CustomControlsLib.MyTextBox
    Friend WithEvents Label_D As System.Windows.Forms.Label
    Friend WithEvents txt_LedVoltage As CustomControlsLib.MyTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_LedCurrent As CustomControlsLib.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_LedEfficiency As CustomControlsLib.MyTextBox
    Friend WithEvents Label_F As System.Windows.Forms.Label
    Friend WithEvents txt_LedLumen As CustomControlsLib.MyTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_LedPower As CustomControlsLib.MyTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayRows As CustomControlsLib.MyTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayColumns As CustomControlsLib.MyTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayResistors As CustomControlsLib.MyTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayLumens As CustomControlsLib.MyTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_ArraySupplyVoltage As CustomControlsLib.MyTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayEquivalentIncandescentWatt As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ArraySupplyCurrent As CustomControlsLib.MyTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_ArraySupplyPower As CustomControlsLib.MyTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayEfficiency As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ArrayResistorLosses As CustomControlsLib.MyTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayVoltageDrop As CustomControlsLib.MyTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_LedLux As CustomControlsLib.MyTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Load As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txt_LedLightPower As CustomControlsLib.MyTextBox
    Friend WithEvents Menu_Doc1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Doc2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instructions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txt_ArrayBeamAngle As CustomControlsLib.MyTextBox
    Friend WithEvents Menu_Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Tool_Open As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tool_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_Instructions As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tool_Doc1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tool_Doc2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Istruzioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_ScaleDiMisura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_ApparecchiDiMisura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_Istruzioni As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_ScaleDiMisura As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tool_ApparecchiDiMisura As System.Windows.Forms.ToolStripButton

End Class
