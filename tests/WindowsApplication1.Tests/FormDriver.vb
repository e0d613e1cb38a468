Imports System.Reflection
Imports System.Threading

''' <summary>Drives Form1 as a person would: shows it, clicks, pumps its messages and closes each message box.</summary>
Module FormDriver
    ''' <summary>Shows a new Form1 with the TNC address typed in, runs the body, then drops the link and closes the form.</summary>
    Sub WithForm(host As String, body As Action(Of Form1))
        Dim form As New Form1()
        form.Show()
        form.TextBox31.Text = host
        Try
            body(form)
        Finally
            form.AxWinsock1.Close()
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action, then pumps messages until done holds or a message box has come and gone (five
    ''' seconds at most), closing each message box on the way. Returns the texts of the boxes.
    ''' </summary>
    Function Run(action As Action, Optional done As Func(Of Boolean) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() CloseBoxes(texts)
            timer.Start()
            action()
            Dim shown = texts.Count
            Dim deadline = Date.Now.AddSeconds(5)
            While done IsNot Nothing AndAlso Not done() AndAlso texts.Count = shown AndAlso Date.Now < deadline
                Application.DoEvents()
                Thread.Sleep(10)
            End While
            Application.DoEvents()
        End Using
        Return texts
    End Function

    ''' <summary>Brings the button's tab to the front, clicks it and runs as Run does.</summary>
    Function Click(button As Button, Optional done As Func(Of Boolean) = Nothing) As List(Of String)
        Dim page = button.Parent
        While page IsNot Nothing AndAlso TypeOf page IsNot TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then DirectCast(page.Parent, TabControl).SelectedTab = DirectCast(page, TabPage)
        Return Run(AddressOf button.PerformClick, done)
    End Function

    Private Sub CloseBoxes(texts As List(Of String))
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm").ToList()
            texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub
End Module
