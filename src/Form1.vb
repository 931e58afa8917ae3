' Builds short ASCII command strings, each ended by a semicolon, and writes them one at a time to
' a serial port from the button and menu handlers of a single form. Every handler stores its text
' in the shared field Povel and then calls Posli_Povel, which opens the port, writes that text,
' waits, closes the port and echoes the text into TextBox1, so Povel must be set before each send.
' Frequency commands are built by Nastavuj or Nastavuj_B from nine decimal digit fields read from
' the NumericUpDown controls. The band presets first send a mode command, then load fixed digits
' into those controls and call Nastavuj. Port name and baud rate come from TextBox3 and TextBox4
' through Nastav_com, and the colapse flag tracks whether the form is at its short or tall height.
Imports System.Text
Public Class Form1
    ''' <summary>
    ''' b1 to b9 hold one decimal digit each for the frequency commands, from the 100 MHz place down
    ''' to the b9 place below 10 Hz; each is concatenated as its decimal text, so a value above 9
    ''' would add extra characters to the command.
    ''' </summary>
    Dim b0, b1, b2, b3, b4, b5, b6, b7, b8, b9 As Byte
    ''' <summary>
    ''' 1 while the form is at its tall height (252) and 0 at its short height (142); Button2 reads
    ''' it to choose the next state, and Sroluj and Button2 reset it to 0.
    ''' </summary>
    Dim colapse As Byte
    ''' <summary>
    ''' The command text that the next call to Posli_Povel sends; every sender overwrites it just
    ''' before that call.
    ''' </summary>
    Dim Povel As String
    ''' <summary>
    ''' Povel starts with a nine-digit frequency command in the same shape Nastavuj builds, and
    ''' Label2 shows the port name the SerialPort component holds before any settings are applied.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Povel = "FA014074000;"
        Label2.Text = SerialPort1.PortName
        colapse = 0
    End Sub

    ''' <summary>
    ''' Sends Povel on its own open and close cycle of SerialPort1, so the port is held only during
    ''' one command and picks up any name or baud rate set by Nastav_com since the last send.
    ''' </summary>
    Private Sub Posli_Povel()
        ' Close on a port that is already closed does nothing, and it ensures Open does not throw
        ' because the port is still open; an exception from Open, for example when the named port
        ' does not exist, is not caught here and reaches the calling handler.
        SerialPort1.Close()
        SerialPort1.Open()
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(Povel)
        ' Povel.Length is also the byte count, because ASCII encoding gives exactly one byte per
        ' character, including the question mark it substitutes for non-ASCII characters.
        SerialPort1.BaseStream.Write(bytes, 0, Povel.Length)
        SerialPort1.BaseStream.Flush()
        ' Keeps the port open for 300 ms after the write before closing it; this blocks the UI
        ' thread, so a preset that sends two commands freezes the form for at least 600 ms.
        Threading.Thread.Sleep(300)
        SerialPort1.Close()
        TextBox1.Text = Povel
    End Sub

    ''' <summary>
    ''' Applies TextBox3 as the port name and TextBox4 as the baud rate; neither takes effect until
    ''' the next Open in Posli_Povel.
    ''' </summary>
    Private Sub Nastav_com()
        SerialPort1.Close()
        ' SerialPort refuses a new PortName while the port is open, which is why the port is
        ' closed on the line before.
        SerialPort1.PortName = TextBox3.Text
        ' The text is converted implicitly to an integer: non-numeric text throws
        ' InvalidCastException, and zero or a negative number is rejected by SerialPort with an
        ' exception.
        SerialPort1.BaudRate = TextBox4.Text
        SerialPort1.Close()
    End Sub

    ''' <summary>
    ''' Reads the digit controls into b2 to b8 and sends an FA command; b1 and b9 are always 0 here,
    ''' so the result is always FA, nine digits and a semicolon when every control holds 0 to 9.
    ''' </summary>
    Private Sub Nastavuj()

        b1 = 0 ' 100MHz
        ' NumericUpDown.Value is a Decimal converted implicitly to Byte, so a control value below
        ' 0 or above 255 throws OverflowException before anything is sent.
        b2 = NumericUpDown2.Value ' 10MHz
        b3 = NumericUpDown3.Value ' 1MHz
        b4 = NumericUpDown4.Value ' 100kHz
        b5 = NumericUpDown5.Value ' 10kHz
        b6 = NumericUpDown6.Value ' 1kHz
        b7 = NumericUpDown7.Value ' 100Hz
        b8 = NumericUpDown8.Value ' 10Hz
        b9 = 0
        ' Worked example from F40m: b2..b8 = 0,7,0,7,4,0,0 gives "FA" & 0 & 0 & 7 & 0 & 7 & 4 & 0
        ' & 0 & 0 & ";" = "FA007074000;", that is 7 MHz + 0 + 70 kHz + 4 kHz = 7,074,000 Hz by the
        ' place values above.
        Povel = "FA" & b1 & b2 & b3 & b4 & b5 & b6 & b7 & b8 & b9 & ";"
        ' Showing the text before sending leaves it visible even if Posli_Povel throws while
        ' opening the port.
        TextBox1.Text = Povel
        Posli_Povel()
    End Sub

    ''' <summary>
    ''' Same digit layout and limits as Nastavuj, but with the FB prefix; only the VFOB menu item
    ''' calls it.
    ''' </summary>
    Private Sub Nastavuj_B()

        b1 = 0 ' 100MHz
        b2 = NumericUpDown2.Value ' 10MHz
        b3 = NumericUpDown3.Value ' 1MHz
        b4 = NumericUpDown4.Value ' 100kHz
        b5 = NumericUpDown5.Value ' 10kHz
        b6 = NumericUpDown6.Value ' 1kHz
        b7 = NumericUpDown7.Value ' 100Hz
        b8 = NumericUpDown8.Value ' 10Hz
        b9 = 0 ' nic
        Povel = "FB" & b1 & b2 & b3 & b4 & b5 & b6 & b7 & b8 & b9 & ";"
        TextBox1.Text = Povel
        Posli_Povel()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
       Nastavuj()
    End Sub

    ''' <summary>
    ''' The mode senders from here on each put one fixed MD string into Povel and send it without
    ''' touching the digit fields.
    ''' </summary>
    Private Sub USBsub()
        Povel = "MD02;"
        Posli_Povel()
    End Sub
    Private Sub LSBsub()
        Povel = "MD01;"
        Posli_Povel()
    End Sub

    ''' <summary>
    ''' Toggles between the tall and short form; only collapsing applies the COM settings from
    ''' TextBox3 and TextBox4 and copies the port name into Label2, so edits made while expanded
    ''' take effect when the form is collapsed.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        If colapse = 1 Then
            Nastav_com()
            Label2.Text = TextBox3.Text
            Me.Height = 142
            Button2.Text = "Expand"
            colapse = 0
        Else
            Me.Height = 252
            Button2.Text = "Collapse"
            colapse = 1
        End If
    End Sub

    Private Sub FMsub()
        Povel = "MD04;"
        Posli_Povel()
    End Sub

    Private Sub FMNsub()
        Povel = "MD0B;"
        Posli_Povel()
    End Sub

    Private Sub AMsub()
        Povel = "MD05;"
        Posli_Povel()
    End Sub


    Private Sub AMNsub()
        Povel = "MD0D;"
        Posli_Povel()
    End Sub
    ''' <summary>
    ''' Each band preset sends its mode command first, then writes fixed digits into the controls
    ''' and calls Nastavuj, so the FA command goes out second and reflects these new values; the
    ''' whole preset takes two port cycles.
    ''' </summary>
    Private Sub F160m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 1
        NumericUpDown4.Value = 8
        NumericUpDown5.Value = 4
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        ' Nastavuj reads NumericUpDown2 to NumericUpDown8 back from the controls just set, which
        ' makes the sent digits match what the form displays.
        Nastavuj()
    End Sub

    Private Sub F80m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 3
        NumericUpDown4.Value = 5
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 3
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    ''' <summary>
    ''' Worked through in Nastavuj: these digits produce FA007074000;.
    ''' </summary>
    Private Sub F40m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 7
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub
    Private Sub F30m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 3
        NumericUpDown6.Value = 6
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    Private Sub F20m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub
    Private Sub F17m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 1
        NumericUpDown3.Value = 8
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    Private Sub F15m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 1
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub
    Private Sub F12m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 4
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    Private Sub F10m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 8
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 7
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    Private Sub F6m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 5
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 3
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = 3
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub
    Private Sub F4m()
        Povel = "MD02;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 7
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 1
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    ''' <summary>
    ''' Unlike the band presets above, this one sends MD05; first; its digits give FA000954000;,
    ''' that is 954,000 Hz.
    ''' </summary>
    Private Sub F954()
        Povel = "MD05;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 5
        NumericUpDown6.Value = 4
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    ''' <summary>
    ''' Sends MD0B; first; its digits 2,6,9,8,5 give FA026985000;, that is 26,985,000 Hz.
    ''' </summary>
    Private Sub F27M()
        Povel = "MD0B;"
        Posli_Povel()
        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 2
        NumericUpDown3.Value = 6
        NumericUpDown4.Value = 9
        NumericUpDown5.Value = 8
        NumericUpDown6.Value = 5
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        b9 = 0 ' nic
        Nastavuj()
    End Sub

    ''' <summary>
    ''' Button5 and Button4 apply the COM settings first, so both commands of the preset use the
    ''' port from TextBox3, and then collapse the form through Sroluj.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        Nastav_com()
        F954()
        Sroluj()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Nastav_com()
        F27M()
        Sroluj()
    End Sub

    ''' <summary>
    ''' Only applies the COM settings; the status text placed in TextBox1 stays there until the next
    ''' send replaces it with the command text.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Nastav_com()
        TextBox1.Text = "COM nastaven"
        Sroluj()
    End Sub

    ''' <summary>
    ''' Puts the form into the same collapsed state as Button2's collapse branch, but without
    ''' calling Nastav_com, so callers apply the settings themselves first.
    ''' </summary>
    Private Sub Sroluj()
        Label2.Text = TextBox3.Text
        Button2.Text = "Expand"
        Me.Height = 142
        colapse = 0
    End Sub

    ''' <summary>
    ''' PA00, PA01 and PA02 are sent by three separate senders, each a fixed string with no
    ''' parameters taken from the form.
    ''' </summary>
    Private Sub AMP1sub()
        Povel = "PA01;"
        Posli_Povel()
    End Sub

    Private Sub AMP2sub()
        Povel = "PA02;"
        Posli_Povel()
    End Sub

    Private Sub IPOsub()
        Povel = "PA00;"
        Posli_Povel()
    End Sub
    ''' <summary>
    ''' The RA senders follow the same pattern: one fixed string each, RA00 to RA03.
    ''' </summary>
    Private Sub ATT6sub()
        Povel = "RA01;"
        Posli_Povel()
    End Sub
    Private Sub ATT12sub()
        Povel = "RA02;"
        Posli_Povel()
    End Sub
    Private Sub ATT18sub()
        Povel = "RA03;"
        Posli_Povel()
    End Sub
    Private Sub ATTOFFsub()
        Povel = "RA00;"
        Posli_Povel()
    End Sub


    Private Sub VFOAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VFOAToolStripMenuItem.Click
        Nastavuj()
    End Sub

    Private Sub VFOBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VFOBToolStripMenuItem.Click
        Nastavuj_B()
    End Sub

    ''' <summary>
    ''' Menu commands without digits, such as AB;, SV;, the CT, OS and ST strings, are written
    ''' straight into Povel here instead of through a helper.
    ''' </summary>
    Private Sub ABToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABToolStripMenuItem.Click
        Povel = "AB;"
        Posli_Povel()
    End Sub

    Private Sub LSBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LSBToolStripMenuItem.Click
        LSBsub()
    End Sub

    Private Sub AMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AMToolStripMenuItem.Click
        AMsub()
    End Sub

    Private Sub FMToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FMsub()
    End Sub

    Private Sub CTCSSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CTCSSToolStripMenuItem.Click
        Povel = "CT00;"
        Posli_Povel()
    End Sub

    Private Sub DupOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DupOFFToolStripMenuItem.Click
        Povel = "OS00;"
        Posli_Povel()
    End Sub

    Private Sub DupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DupToolStripMenuItem.Click
        Povel = "OS02;"
        Posli_Povel()
    End Sub

    Private Sub DupToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles DupToolStripMenuItem1.Click
        Povel = "OS01;"
        Posli_Povel()
    End Sub

    Private Sub USBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles USBToolStripMenuItem.Click
        USBsub()
    End Sub

    Private Sub PREAMP1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PREAMP1ToolStripMenuItem.Click
        AMP1sub()
    End Sub

    Private Sub PREAMP2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PREAMP2ToolStripMenuItem.Click
        AMP2sub()
    End Sub

    Private Sub PREAMPOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PREAMPOFFToolStripMenuItem.Click
        IPOsub()
    End Sub

    Private Sub ATT6DBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ATT6DBToolStripMenuItem.Click
        ATT6sub()
    End Sub

    Private Sub ATT12dBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ATT12dBToolStripMenuItem.Click
        ATT12sub()
    End Sub

    Private Sub ATT18DBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ATT18DBToolStripMenuItem.Click
        ATT18sub()
    End Sub

    Private Sub ATTOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ATTOFFToolStripMenuItem.Click
        ATTOFFsub()
    End Sub

    Private Sub AMNarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AMNarToolStripMenuItem.Click
        AMNsub()
    End Sub

    Private Sub FMToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles FMToolStripMenuItem.Click
        FMsub()
    End Sub

    Private Sub FMNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FMNToolStripMenuItem.Click
        FMNsub()
    End Sub

    Private Sub ENCONDECOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ENCONDECOFFToolStripMenuItem.Click
        Povel = "CT02;"
        Posli_Povel()
    End Sub

    Private Sub ENCONDECONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ENCONDECONToolStripMenuItem.Click
        Povel = "CT01;"
        Posli_Povel()
    End Sub

    Private Sub SwapABToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SwapABToolStripMenuItem.Click
        Povel = "SV;"
        Posli_Povel()
    End Sub

    ''' <summary>
    ''' ST1; and ST0; are separate items, so the form keeps no record of which one was sent last.
    ''' </summary>
    Private Sub SplitONToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SplitONToolStripMenuItem.Click
        Povel = "ST1;"
        Posli_Povel()
    End Sub

    Private Sub SplitOFFToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SplitOFFToolStripMenuItem.Click
        Povel = "ST0;"
        Posli_Povel()
    End Sub

    ''' <summary>
    ''' The numbered MToolStripMenuItem handlers map one to one onto the band presets, in the order
    ''' F160m through F4m.
    ''' </summary>
    Private Sub MToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem.Click
        F160m()
    End Sub

    Private Sub MToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem1.Click
        F80m()
    End Sub

    Private Sub MToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem2.Click
        F40m()
    End Sub

    Private Sub MToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem3.Click
        F30m()
    End Sub

    Private Sub MToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem4.Click
        F20m()
    End Sub

    Private Sub MToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem5.Click
        F17m()
    End Sub

    Private Sub MToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem6.Click
        F15m()
    End Sub

    Private Sub MToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem7.Click
        F12m()
    End Sub

    Private Sub MToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem8.Click
        F10m()
    End Sub

    Private Sub MToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem9.Click
        F6m()
    End Sub

    Private Sub MToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem10.Click
        F4m()
    End Sub

    Private Sub CB3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CB3ToolStripMenuItem.Click
        F27M()
    End Sub

    Private Sub KHzAMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KHzAMToolStripMenuItem.Click
        F954()
    End Sub

    ''' <summary>
    ''' Each Hz menu item sends one fixed SH command with a four-digit parameter; nothing here reads
    ''' or checks any reply from the port.
    ''' </summary>
    Private Sub HzToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem.Click
        Povel = "SH0003;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem1.Click
        Povel = "SH0006;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem2.Click
        Povel = "SH0011;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem3.Click
        Povel = "SH0013;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem4.Click
        Povel = "SH0017;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem5.Click
        Povel = "SH0020;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem6.Click
        Povel = "SH0022;"
        Posli_Povel()
    End Sub

    Private Sub HzToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem7.Click
        Povel = "SH0023;"
        Posli_Povel()
    End Sub
End Class
