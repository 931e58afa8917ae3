<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.VFOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFOAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFOBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwapABToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMNarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CB3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreampToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PREAMP1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PREAMP2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PREAMPOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATT6DBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATT12dBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATT18DBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATTOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CTCSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENCONDECOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENCONDECONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuplexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DupOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WidthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TabStop = False
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(83, 44)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.TabStop = False
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown3.Location = New System.Drawing.Point(154, 44)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown3.TabIndex = 4
        Me.NumericUpDown3.TabStop = False
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown4.Location = New System.Drawing.Point(228, 44)
        Me.NumericUpDown4.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown4.TabIndex = 5
        Me.NumericUpDown4.TabStop = False
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown5.Location = New System.Drawing.Point(299, 44)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown5.TabIndex = 6
        Me.NumericUpDown5.TabStop = False
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM3"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(17, 181)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(69, 22)
        Me.TextBox3.TabIndex = 20
        Me.TextBox3.Text = "COM3"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(94, 181)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(85, 22)
        Me.TextBox4.TabIndex = 21
        Me.TextBox4.Text = "38400"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(370, 44)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown6.TabIndex = 23
        Me.NumericUpDown6.TabStop = False
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(444, 44)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown7.TabIndex = 24
        Me.NumericUpDown7.TabStop = False
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(516, 44)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(63, 37)
        Me.NumericUpDown8.TabIndex = 25
        Me.NumericUpDown8.TabStop = False
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(317, 181)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(262, 22)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.Text = "znaky poslané do COM"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Green
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(453, 94)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 38)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Freq Enter"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(13, 94)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 38)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "Set first"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 160)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Seriový port:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label2.Location = New System.Drawing.Point(149, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 25)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "COM?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(143, 211)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(122, 28)
        Me.Button5.TabIndex = 85
        Me.Button5.Text = "954 kHz"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(11, 211)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(122, 28)
        Me.Button4.TabIndex = 86
        Me.Button4.Text = "CB 3ch"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Green
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(187, 178)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 28)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "Enter"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VFOToolStripMenuItem, Me.ModeToolStripMenuItem, Me.StepToolStripMenuItem, Me.PreampToolStripMenuItem, Me.ToneToolStripMenuItem, Me.DuplexToolStripMenuItem, Me.WidthToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(593, 28)
        Me.MenuStrip1.TabIndex = 89
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'VFOToolStripMenuItem
        '
        Me.VFOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VFOAToolStripMenuItem, Me.VFOBToolStripMenuItem, Me.ABToolStripMenuItem, Me.SwapABToolStripMenuItem, Me.SplitONToolStripMenuItem, Me.SplitOFFToolStripMenuItem})
        Me.VFOToolStripMenuItem.Name = "VFOToolStripMenuItem"
        Me.VFOToolStripMenuItem.Size = New System.Drawing.Size(48, 24)
        Me.VFOToolStripMenuItem.Text = "VFO"
        '
        'VFOAToolStripMenuItem
        '
        Me.VFOAToolStripMenuItem.Name = "VFOAToolStripMenuItem"
        Me.VFOAToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.VFOAToolStripMenuItem.Text = "VFO A"
        '
        'VFOBToolStripMenuItem
        '
        Me.VFOBToolStripMenuItem.Name = "VFOBToolStripMenuItem"
        Me.VFOBToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.VFOBToolStripMenuItem.Text = "VFO B"
        '
        'ABToolStripMenuItem
        '
        Me.ABToolStripMenuItem.Name = "ABToolStripMenuItem"
        Me.ABToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.ABToolStripMenuItem.Text = "A to B"
        '
        'SwapABToolStripMenuItem
        '
        Me.SwapABToolStripMenuItem.Name = "SwapABToolStripMenuItem"
        Me.SwapABToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.SwapABToolStripMenuItem.Text = "Swap A/B"
        '
        'SplitONToolStripMenuItem
        '
        Me.SplitONToolStripMenuItem.Name = "SplitONToolStripMenuItem"
        Me.SplitONToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.SplitONToolStripMenuItem.Text = "Split ON"
        '
        'SplitOFFToolStripMenuItem
        '
        Me.SplitOFFToolStripMenuItem.Name = "SplitOFFToolStripMenuItem"
        Me.SplitOFFToolStripMenuItem.Size = New System.Drawing.Size(143, 24)
        Me.SplitOFFToolStripMenuItem.Text = "Split OFF"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USBToolStripMenuItem, Me.LSBToolStripMenuItem, Me.AMToolStripMenuItem, Me.AMNarToolStripMenuItem, Me.FMToolStripMenuItem, Me.FMNToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ModeToolStripMenuItem.Text = "Mode"
        '
        'USBToolStripMenuItem
        '
        Me.USBToolStripMenuItem.Name = "USBToolStripMenuItem"
        Me.USBToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.USBToolStripMenuItem.Text = "USB"
        '
        'LSBToolStripMenuItem
        '
        Me.LSBToolStripMenuItem.Name = "LSBToolStripMenuItem"
        Me.LSBToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.LSBToolStripMenuItem.Text = "LSB"
        '
        'AMToolStripMenuItem
        '
        Me.AMToolStripMenuItem.Name = "AMToolStripMenuItem"
        Me.AMToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.AMToolStripMenuItem.Text = "AM"
        '
        'AMNarToolStripMenuItem
        '
        Me.AMNarToolStripMenuItem.Name = "AMNarToolStripMenuItem"
        Me.AMNarToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.AMNarToolStripMenuItem.Text = "AM-N"
        '
        'FMToolStripMenuItem
        '
        Me.FMToolStripMenuItem.Name = "FMToolStripMenuItem"
        Me.FMToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.FMToolStripMenuItem.Text = "FM"
        '
        'FMNToolStripMenuItem
        '
        Me.FMNToolStripMenuItem.Name = "FMNToolStripMenuItem"
        Me.FMNToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.FMNToolStripMenuItem.Text = "FM-N"
        '
        'StepToolStripMenuItem
        '
        Me.StepToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MToolStripMenuItem, Me.MToolStripMenuItem1, Me.MToolStripMenuItem2, Me.MToolStripMenuItem3, Me.MToolStripMenuItem4, Me.MToolStripMenuItem5, Me.MToolStripMenuItem6, Me.MToolStripMenuItem7, Me.MToolStripMenuItem8, Me.MToolStripMenuItem9, Me.MToolStripMenuItem10, Me.CB3ToolStripMenuItem, Me.KHzAMToolStripMenuItem})
        Me.StepToolStripMenuItem.Name = "StepToolStripMenuItem"
        Me.StepToolStripMenuItem.Size = New System.Drawing.Size(97, 24)
        Me.StepToolStripMenuItem.Text = "Band select"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem.Text = "160 m"
        '
        'MToolStripMenuItem1
        '
        Me.MToolStripMenuItem1.Name = "MToolStripMenuItem1"
        Me.MToolStripMenuItem1.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem1.Text = "80 m"
        '
        'MToolStripMenuItem2
        '
        Me.MToolStripMenuItem2.Name = "MToolStripMenuItem2"
        Me.MToolStripMenuItem2.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem2.Text = "40 m"
        '
        'MToolStripMenuItem3
        '
        Me.MToolStripMenuItem3.Name = "MToolStripMenuItem3"
        Me.MToolStripMenuItem3.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem3.Text = "30m"
        '
        'MToolStripMenuItem4
        '
        Me.MToolStripMenuItem4.Name = "MToolStripMenuItem4"
        Me.MToolStripMenuItem4.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem4.Text = "20 m"
        '
        'MToolStripMenuItem5
        '
        Me.MToolStripMenuItem5.Name = "MToolStripMenuItem5"
        Me.MToolStripMenuItem5.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem5.Text = "17 m"
        '
        'MToolStripMenuItem6
        '
        Me.MToolStripMenuItem6.Name = "MToolStripMenuItem6"
        Me.MToolStripMenuItem6.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem6.Text = "15 m"
        '
        'MToolStripMenuItem7
        '
        Me.MToolStripMenuItem7.Name = "MToolStripMenuItem7"
        Me.MToolStripMenuItem7.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem7.Text = "12 m"
        '
        'MToolStripMenuItem8
        '
        Me.MToolStripMenuItem8.Name = "MToolStripMenuItem8"
        Me.MToolStripMenuItem8.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem8.Text = "10 m"
        '
        'MToolStripMenuItem9
        '
        Me.MToolStripMenuItem9.Name = "MToolStripMenuItem9"
        Me.MToolStripMenuItem9.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem9.Text = "6 m"
        '
        'MToolStripMenuItem10
        '
        Me.MToolStripMenuItem10.Name = "MToolStripMenuItem10"
        Me.MToolStripMenuItem10.Size = New System.Drawing.Size(158, 24)
        Me.MToolStripMenuItem10.Text = "4 m"
        '
        'CB3ToolStripMenuItem
        '
        Me.CB3ToolStripMenuItem.Name = "CB3ToolStripMenuItem"
        Me.CB3ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.CB3ToolStripMenuItem.Text = "CB 3"
        '
        'KHzAMToolStripMenuItem
        '
        Me.KHzAMToolStripMenuItem.Name = "KHzAMToolStripMenuItem"
        Me.KHzAMToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.KHzAMToolStripMenuItem.Text = "954 kHz AM"
        '
        'PreampToolStripMenuItem
        '
        Me.PreampToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PREAMP1ToolStripMenuItem, Me.PREAMP2ToolStripMenuItem, Me.PREAMPOFFToolStripMenuItem, Me.ATT6DBToolStripMenuItem, Me.ATT12dBToolStripMenuItem, Me.ATT18DBToolStripMenuItem, Me.ATTOFFToolStripMenuItem})
        Me.PreampToolStripMenuItem.Name = "PreampToolStripMenuItem"
        Me.PreampToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.PreampToolStripMenuItem.Text = "Preamp"
        '
        'PREAMP1ToolStripMenuItem
        '
        Me.PREAMP1ToolStripMenuItem.Name = "PREAMP1ToolStripMenuItem"
        Me.PREAMP1ToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.PREAMP1ToolStripMenuItem.Text = "PRE AMP1"
        '
        'PREAMP2ToolStripMenuItem
        '
        Me.PREAMP2ToolStripMenuItem.Name = "PREAMP2ToolStripMenuItem"
        Me.PREAMP2ToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.PREAMP2ToolStripMenuItem.Text = "PRE AMP2"
        '
        'PREAMPOFFToolStripMenuItem
        '
        Me.PREAMPOFFToolStripMenuItem.Name = "PREAMPOFFToolStripMenuItem"
        Me.PREAMPOFFToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.PREAMPOFFToolStripMenuItem.Text = "PRE AMP OFF"
        '
        'ATT6DBToolStripMenuItem
        '
        Me.ATT6DBToolStripMenuItem.Name = "ATT6DBToolStripMenuItem"
        Me.ATT6DBToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ATT6DBToolStripMenuItem.Text = "ATT -6 dB"
        '
        'ATT12dBToolStripMenuItem
        '
        Me.ATT12dBToolStripMenuItem.Name = "ATT12dBToolStripMenuItem"
        Me.ATT12dBToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ATT12dBToolStripMenuItem.Text = "ATT -12 dB"
        '
        'ATT18DBToolStripMenuItem
        '
        Me.ATT18DBToolStripMenuItem.Name = "ATT18DBToolStripMenuItem"
        Me.ATT18DBToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ATT18DBToolStripMenuItem.Text = "ATT -18 dB"
        '
        'ATTOFFToolStripMenuItem
        '
        Me.ATTOFFToolStripMenuItem.Name = "ATTOFFToolStripMenuItem"
        Me.ATTOFFToolStripMenuItem.Size = New System.Drawing.Size(167, 24)
        Me.ATTOFFToolStripMenuItem.Text = "ATT OFF"
        '
        'ToneToolStripMenuItem
        '
        Me.ToneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CTCSSToolStripMenuItem, Me.ENCONDECOFFToolStripMenuItem, Me.ENCONDECONToolStripMenuItem})
        Me.ToneToolStripMenuItem.Name = "ToneToolStripMenuItem"
        Me.ToneToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.ToneToolStripMenuItem.Text = "Tone"
        '
        'CTCSSToolStripMenuItem
        '
        Me.CTCSSToolStripMenuItem.Name = "CTCSSToolStripMenuItem"
        Me.CTCSSToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.CTCSSToolStripMenuItem.Text = "Tone OFF"
        '
        'ENCONDECOFFToolStripMenuItem
        '
        Me.ENCONDECOFFToolStripMenuItem.Name = "ENCONDECOFFToolStripMenuItem"
        Me.ENCONDECOFFToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.ENCONDECOFFToolStripMenuItem.Text = "ENC ON/DEC OFF"
        '
        'ENCONDECONToolStripMenuItem
        '
        Me.ENCONDECONToolStripMenuItem.Name = "ENCONDECONToolStripMenuItem"
        Me.ENCONDECONToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.ENCONDECONToolStripMenuItem.Text = "ENC ON/DEC ON"
        '
        'DuplexToolStripMenuItem
        '
        Me.DuplexToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DupOFFToolStripMenuItem, Me.DupToolStripMenuItem, Me.DupToolStripMenuItem1})
        Me.DuplexToolStripMenuItem.Name = "DuplexToolStripMenuItem"
        Me.DuplexToolStripMenuItem.Size = New System.Drawing.Size(68, 24)
        Me.DuplexToolStripMenuItem.Text = "Duplex"
        '
        'DupOFFToolStripMenuItem
        '
        Me.DupOFFToolStripMenuItem.Name = "DupOFFToolStripMenuItem"
        Me.DupOFFToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.DupOFFToolStripMenuItem.Text = "Dup OFF"
        '
        'DupToolStripMenuItem
        '
        Me.DupToolStripMenuItem.Name = "DupToolStripMenuItem"
        Me.DupToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.DupToolStripMenuItem.Text = "Dup --"
        '
        'DupToolStripMenuItem1
        '
        Me.DupToolStripMenuItem1.Name = "DupToolStripMenuItem1"
        Me.DupToolStripMenuItem1.Size = New System.Drawing.Size(135, 24)
        Me.DupToolStripMenuItem1.Text = "Dup ++"
        '
        'WidthToolStripMenuItem
        '
        Me.WidthToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HzToolStripMenuItem, Me.HzToolStripMenuItem1, Me.HzToolStripMenuItem2, Me.HzToolStripMenuItem3, Me.HzToolStripMenuItem4, Me.HzToolStripMenuItem5, Me.HzToolStripMenuItem6, Me.HzToolStripMenuItem7})
        Me.WidthToolStripMenuItem.Name = "WidthToolStripMenuItem"
        Me.WidthToolStripMenuItem.Size = New System.Drawing.Size(61, 24)
        Me.WidthToolStripMenuItem.Text = "Width"
        '
        'HzToolStripMenuItem
        '
        Me.HzToolStripMenuItem.Name = "HzToolStripMenuItem"
        Me.HzToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem.Text = "600 Hz"
        '
        'HzToolStripMenuItem1
        '
        Me.HzToolStripMenuItem1.Name = "HzToolStripMenuItem1"
        Me.HzToolStripMenuItem1.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem1.Text = "1200 Hz"
        '
        'HzToolStripMenuItem2
        '
        Me.HzToolStripMenuItem2.Name = "HzToolStripMenuItem2"
        Me.HzToolStripMenuItem2.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem2.Text = "2100 Hz"
        '
        'HzToolStripMenuItem3
        '
        Me.HzToolStripMenuItem3.Name = "HzToolStripMenuItem3"
        Me.HzToolStripMenuItem3.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem3.Text = "2400 Hz"
        '
        'HzToolStripMenuItem4
        '
        Me.HzToolStripMenuItem4.Name = "HzToolStripMenuItem4"
        Me.HzToolStripMenuItem4.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem4.Text = "2700 Hz"
        '
        'HzToolStripMenuItem5
        '
        Me.HzToolStripMenuItem5.Name = "HzToolStripMenuItem5"
        Me.HzToolStripMenuItem5.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem5.Text = "3000 Hz"
        '
        'HzToolStripMenuItem6
        '
        Me.HzToolStripMenuItem6.Name = "HzToolStripMenuItem6"
        Me.HzToolStripMenuItem6.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem6.Text = "3500 Hz"
        '
        'HzToolStripMenuItem7
        '
        Me.HzToolStripMenuItem7.Name = "HzToolStripMenuItem7"
        Me.HzToolStripMenuItem7.Size = New System.Drawing.Size(152, 24)
        Me.HzToolStripMenuItem7.Text = "4000 Hz"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 142)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.NumericUpDown8)
        Me.Controls.Add(Me.NumericUpDown7)
        Me.Controls.Add(Me.NumericUpDown6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.NumericUpDown5)
        Me.Controls.Add(Me.NumericUpDown4)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "FT710 - pelvelin"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents VFOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VFOAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VFOBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StepToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreampToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PREAMP1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PREAMP2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PREAMPOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATT6DBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATT12dBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATT18DBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATTOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CTCSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DupOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMNarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ENCONDECOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ENCONDECONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapABToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem

End Class
