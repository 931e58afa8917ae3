''' <summary>
''' Each test runs the real Form1, pointed at a pseudo-terminal of its own through the panel's port
''' box and Enter, presses the program's own controls and reads what the radio received.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own pseudo-terminal and
    ''' form, and nothing carries over between tests.
    ''' </summary>
    Private ReadOnly radio As New Radio()
    Private ReadOnly form As New Yaesu_Combo.Form1()

    ''' <summary>
    ''' The form must be shown before its buttons are clicked, and Button3 must run before any test
    ''' clicks a command, because it is the step that points SerialPort1 at this test's
    ''' pseudo-terminal.
    ''' </summary>
    Public Sub New()
        form.Show()
        form.TextBox3.Text = radio.Path
        form.Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' The form is disposed first, so the program closes its port while the pseudo-terminal it
    ''' opened still exists.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        radio.Dispose()
    End Sub

    <Fact>
    Public Sub FreqEnterAndVfoASendTheDigitsToVfoAAndVfoBToVfoB()
        ' Button1 sends the frequency held in the digit boxes. Its first reply shows the starting
        ' digits are 010136000, and TextBox1 echoes the last command sent.
        form.Button1.PerformClick()
        Assert.Equal("FA010136000;", radio.Received())
        Assert.Equal("FA010136000;", form.TextBox1.Text)
        ' NumericUpDown8 holds the eighth of the nine frequency digits, so setting it to 5 turns
        ' 010136000 into 010136050. The VFO B item then sends the same digits, prefixed FB.
        form.NumericUpDown8.Value = 5
        form.VFOAToolStripMenuItem.PerformClick()
        form.VFOBToolStripMenuItem.PerformClick()
        ' Received returns everything sent since its last call, so both commands arrive
        ' concatenated.
        Assert.Equal("FA010136050;FB010136050;", radio.Received())
        Assert.Equal("FB010136050;", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub VfoMenuSendsItsCommands()
        form.ABToolStripMenuItem.PerformClick()
        form.SwapABToolStripMenuItem.PerformClick()
        form.SplitONToolStripMenuItem.PerformClick()
        form.SplitOFFToolStripMenuItem.PerformClick()
        Assert.Equal("AB;SV;ST1;ST0;", radio.Received())
    End Sub

    <Fact>
    Public Sub ModeMenuSendsModeCodes()
        form.USBToolStripMenuItem.PerformClick()
        form.LSBToolStripMenuItem.PerformClick()
        form.AMNarToolStripMenuItem.PerformClick()
        form.FMToolStripMenuItem.PerformClick()
        Assert.Equal("MD02;MD01;MD0D;MD04;", radio.Received())
    End Sub

    <Fact>
    Public Sub PreampMenuSendsPreampAndAttenuatorCodes()
        form.PREAMP2ToolStripMenuItem.PerformClick()
        form.PREAMPOFFToolStripMenuItem.PerformClick()
        form.ATT18DBToolStripMenuItem.PerformClick()
        form.ATTOFFToolStripMenuItem.PerformClick()
        Assert.Equal("PA02;PA00;RA03;RA00;", radio.Received())
    End Sub

    <Fact>
    Public Sub ToneMenuSendsToneCodes()
        form.CTCSSToolStripMenuItem.PerformClick()
        form.ENCONDECOFFToolStripMenuItem.PerformClick()
        form.ENCONDECONToolStripMenuItem.PerformClick()
        Assert.Equal("CT00;CT02;CT01;", radio.Received())
    End Sub

    <Fact>
    Public Sub DuplexMenuSendsOffsetCodes()
        form.DupOFFToolStripMenuItem.PerformClick()
        form.DupToolStripMenuItem.PerformClick()
        form.DupToolStripMenuItem1.PerformClick()
        Assert.Equal("OS00;OS02;OS01;", radio.Received())
    End Sub

    <Fact>
    Public Sub WidthMenuSendsWidthCodes()
        form.HzToolStripMenuItem.PerformClick()
        form.HzToolStripMenuItem7.PerformClick()
        Assert.Equal("SH0003;SH0023;", radio.Received())
    End Sub

    <Fact>
    Public Sub BandPresetsSendTheModeThenTheFrequencyAndSetTheDigits()
        form.MToolStripMenuItem4.PerformClick()
        Assert.Equal("MD02;FA014074000;", radio.Received())
        ' After a preset, the boxes NumericUpDown2 to NumericUpDown8 hold digits two to eight of
        ' the nine-digit frequency 014074000.
        Assert.Equal({1D, 4D, 0D, 7D, 4D, 0D, 0D}, {form.NumericUpDown2.Value, form.NumericUpDown3.Value,
            form.NumericUpDown4.Value, form.NumericUpDown5.Value, form.NumericUpDown6.Value,
            form.NumericUpDown7.Value, form.NumericUpDown8.Value})
        form.KHzAMToolStripMenuItem.PerformClick()
        Assert.Equal("MD05;FA000954000;", radio.Received())
    End Sub

    <Fact>
    Public Sub PanelPresetsApplyThePanelPortSendAndCollapse()
        ' A second pseudo-terminal proves that panel presets switch to the port typed in TextBox3
        ' instead of using the constructor's port.
        Using other As New Radio()
            form.Button2.PerformClick()
            form.TextBox3.Text = other.Path
            form.Button4.PerformClick()
            Assert.Equal("MD0B;FA026985000;", other.Received())
            ' A height of 142 is the collapsed panel, and 252 is the expanded one.
            Assert.Equal(142, form.Height)
            Assert.Equal("Expand", form.Button2.Text)
            Assert.Equal(other.Path, form.Label2.Text)
            form.Button2.PerformClick()
            form.Button5.PerformClick()
            Assert.Equal("MD05;FA000954000;", other.Received())
            Assert.Equal(142, form.Height)
        End Using
        ' The first radio must receive nothing, which shows that every preset command went to the
        ' new port.
        Assert.Equal("", radio.Received())
    End Sub

    <Fact>
    Public Sub SetFirstExpandsAndCollapsingOrEnterAppliesThePort()
        form.Button2.PerformClick()
        Assert.Equal(252, form.Height)
        Assert.Equal("Collapse", form.Button2.Text)
        ' Collapsing only sets the port name and sends nothing, so COM7 does not have to exist.
        form.TextBox3.Text = "COM7"
        form.Button2.PerformClick()
        Assert.Equal(142, form.Height)
        Assert.Equal("Expand", form.Button2.Text)
        Assert.Equal("COM7", form.SerialPort1.PortName)
        Assert.Equal("COM7", form.Label2.Text)
        form.Button2.PerformClick()
        form.TextBox3.Text = radio.Path
        form.TextBox4.Text = "9600"
        form.Button3.PerformClick()
        Assert.Equal(radio.Path, form.SerialPort1.PortName)
        Assert.Equal(9600, form.SerialPort1.BaudRate)
        Assert.Equal("COM nastaven", form.TextBox1.Text)
        Assert.Equal(142, form.Height)
        Assert.Equal("Expand", form.Button2.Text)
    End Sub

    <Fact>
    Public Sub ANonNumericBaudRateIsRefused()
        form.TextBox4.Text = "fast"
        ' Visual Basic's conversion of the text "fast" to a number throws InvalidCastException, so
        ' the port is never changed.
        Assert.Throws(Of InvalidCastException)(Sub() form.Button3.PerformClick())
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenThrowsAndKeepsTheShownText()
        ' Setting the port succeeds even with a missing path. The failure only shows up at the
        ' first send, when the port is opened, so TextBox1 still reads "COM nastaven".
        form.TextBox3.Text = radio.Path & "-missing"
        form.Button3.PerformClick()
        Assert.ThrowsAny(Of IOException)(Sub() form.ABToolStripMenuItem.PerformClick())
        Assert.Equal("COM nastaven", form.TextBox1.Text)
        Assert.Equal("", radio.Received())
    End Sub
End Class
