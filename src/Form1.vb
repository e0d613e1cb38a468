' Holds the form's control fields, its byte buffers and the code that starts an exchange with a
' remote peer over a Winsock connection. Pressing Button4 first calls CLEAN, which wipes the
' readout controls it lists, and then, only if the socket reports a connected state, sends the
' text command #HELLO. The byte arrays and the two strings are class-level fields that the methods
' of Form1 share. The receive, status and transmit arrays start as Nothing, while the settings
' image is allocated when the form is constructed. Errors in the click handler are reported to the
' user rather than passed on.
Imports System.IO.Ports

Partial Public Class Form1

    ''' <summary>
    ''' Declared WithEvents so that methods of the class can bind to their events with Handles
    ''' clauses. Friend makes them reachable from other code in the same assembly.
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
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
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
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label

    ' The received packet, the 512-byte settings image, the status bytes and the packet to send.
    Dim RX() As Byte
    ''' <summary>
    ''' In Visual Basic, 511 is the upper index, so the array holds elements 0 through 511. It is
    ''' filled with zeros when the form is created. RX, STATUS and TX_BUF, by contrast, stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Dim EEPROM(511) As Byte
    Dim STATUS() As Byte
    Dim TX_BUF() As Byte
    Dim STATUS_TXT As String
    Dim WX_TXT As String


    ''' <summary>
    ''' Blanks the readout area before a new exchange. Labels show the placeholder " - - ", text
    ''' boxes are emptied, and check boxes and radio buttons are cleared. This way a value from an
    ''' earlier reply is not left on screen beside fresh ones.
    ''' </summary>
    Sub CLEAN()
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
        CheckBox16.Checked = False
        ' Clearing each radio button, rather than checking a default, leaves its group with no
        ' selection until a value is filled in again.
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
        ' The integer is converted to text, so the label displays "0" rather than the dash
        ' placeholder used by the other labels.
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
        ' Same conversion as Label85: the label shows "0".
        Label86.Text = 0
        ' Every option in this set is unchecked so that no earlier mode stays selected.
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
        ' These seven radio buttons are all unchecked, so none of their groups keeps a previous
        ' choice.
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton25.Checked = False
        RadioButton26.Checked = False
        RadioButton27.Checked = False
        RadioButton28.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
    End Sub

    ''' <summary>
    ''' Starts an exchange by clearing the form and then sending the greeting command.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Runs before the connection test, so the readouts are blanked even when nothing is
            ' sent and the network message is shown instead.
            CLEAN()
            ' Only the sckConnected state sends. Any other state, such as closed or still
            ' connecting, falls to the Else branch.
            If AxWinsock1.CtlState = MSWinsockLib.StateConstants.sckConnected Then
                ' Sends the command text over the open connection. Nothing in this method waits
                ' for or reads a reply.
                AxWinsock1.SendData("#HELLO")
            Else
                ' Shown only when the socket is not connected. Any exception raised above is shown
                ' in a message box instead.
                MsgBox("Network is not linked")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
