' Form1 holds the window's controls as WithEvents fields, byte buffers for packets and a settings
' image, and two handlers that work together. CLEAN puts every display control back to a blank
' state: labels get a dash placeholder, text boxes are emptied, check boxes and radio buttons are
' unchecked, and two labels get zero. Button4_Click always runs CLEAN first and then tries to send
' the text command "#HELLO" through the Winsock ActiveX control. The command goes out only when
' the socket reports the connected state. Otherwise, or on any exception, a message box says the
' network is not linked.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls as Friend WithEvents lets other code in the project reach them and
    ''' lets methods attach to their events with Handles clauses, as Button4_Click does.
    ''' </summary>
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox



    Private WithEvents ws As Object

    ' The packet last received, the settings image, the status bytes after it and the packet to send.
    Dim RX() As Byte
    ''' <summary>
    ''' The upper bound of 511 gives this array 512 bytes, indexes 0 through 511, from the start.
    ''' The other buffers here have no size until an array is assigned to them.
    ''' </summary>
    Dim EEPROM(511) As Byte
    Dim STATUS() As Byte
    Dim TX_BUF() As Byte
    Dim STATUS_TXT As String
    Dim WX_TXT As String

    ''' <summary>
    ''' Puts the form back to its blank state so that values shown earlier do not stay on screen. It
    ''' is Public, so other code can call it as well as the connect button.
    ''' </summary>
    Public Sub CLEAN()
        ' These labels get a dash placeholder instead of an empty string, so each field still
        ' shows visibly that it has no value.
        Label3.Text = " - - "
        Label62.Text = " - - "
        Label63.Text = " - - "
        Label64.Text = " - - "
        Label65.Text = " - - "
        Label79.Text = " - - "
        Label74.Text = " - - "
        Label75.Text = " - - "
        Label76.Text = " - - "
        Label77.Text = " - - "
        Label78.Text = " - - "
        Label66.Text = " - - "
        Label67.Text = " - - "
        Label68.Text = " - - "
        ' Clear empties each text box. Each change raises that box's TextChanged event, so any
        ' handlers attached to those boxes run during the reset.
        TextBox60.Clear()
        TextBox61.Clear()
        TextBox62.Clear()
        TextBox63.Clear()
        TextBox64.Clear()
        TextBox65.Clear()
        TextBox66.Clear()
        TextBox67.Clear()
        TextBox68.Clear()
        TextBox69.Clear()
        TextBox70.Clear()
        TextBox71.Clear()
        TextBox72.Clear()
        TextBox73.Clear()
        TextBox74.Clear()
        TextBox75.Clear()
        TextBox76.Clear()
        TextBox77.Clear()
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox39.Clear()
        TextBox35.Clear()
        TextBox36.Clear()
        TextBox37.Clear()
        TextBox38.Clear()
        TextBox52.Clear()
        TextBox53.Clear()
        TextBox54.Clear()
        TextBox55.Clear()
        TextBox56.Clear()
        TextBox57.Clear()
        TextBox58.Clear()
        TextBox59.Clear()
        ' Setting Checked to False raises CheckedChanged whenever the value actually changes.
        ' Unchecking every button of a radio group leaves that group with no option selected at
        ' all.
        CheckBox16.Checked = False
        RadioButton7.Checked = False
        RadioButton6.Checked = False
        CheckBox15.Checked = False
        CheckBox14.Checked = False
        TextBox40.Clear()
        TextBox41.Clear()
        TextBox42.Clear()
        TextBox43.Clear()
        TextBox9.Clear()
        TextBox10.Clear()
        TextBox11.Clear()
        TextBox12.Clear()
        TextBox13.Clear()
        CheckBox9.Checked = False
        ' The integer 0 is converted implicitly to the text "0", so this label shows a zero count
        ' rather than the dash placeholder.
        Label85.Text = 0
        TextBox7.Clear()
        TextBox24.Clear()
        TextBox25.Clear()
        TextBox26.Clear()
        TextBox44.Clear()
        TextBox45.Clear()
        TextBox46.Clear()
        TextBox47.Clear()
        TextBox48.Clear()
        CheckBox5.Checked = False
        ' This label is reset to "0" in the same way as Label85.
        Label86.Text = 0
        RadioButton4.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        CheckBox1.Checked = False
        CheckBox4.Checked = False
        CheckBox6.Checked = False
        CheckBox10.Checked = False
        TextBox49.Clear()
        TextBox4.Clear()
        TextBox14.Clear()
        TextBox50.Clear()
        TextBox51.Clear()
        TextBox8.Clear()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        CheckBox7.Checked = False
        TextBox5.Clear()
        TextBox6.Clear()
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        RadioButton5.Checked = False
        CheckBox11.Checked = False
        RadioButton17.Checked = False
        CheckBox8.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        TextBox16.Clear()
        TextBox18.Clear()
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton25.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
    End Sub


    ''' <summary>
    ''' Resets the display and then greets the peer over the existing Winsock connection. It does
    ''' not open a connection itself.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' The reset comes before the connection check, so the form is cleared even when
            ' nothing can be sent.
            CLEAN()
            ' SendData on a Winsock control that is not connected raises an error. Checking
            ' CtlState first means the command is sent only in the sckConnected state.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' Sends the text command "#HELLO" as-is over the open socket.
                AxWinsock1.SendData("#HELLO")
            Else
                ' Shows a message that the network is not linked.
                MsgBox("网络未链接")
            End If

        Catch ex As Exception

            ' Any exception, whether from CLEAN, the state check or SendData, is reported with the
            ' same not-linked message and goes no further.
            MsgBox("网络未链接")
        End Try

    End Sub
End Class
