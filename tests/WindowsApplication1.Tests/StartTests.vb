''' <summary>
''' Runs the real application entry point and, on the first idle tick once Form1 is visible, records
''' the connect button caption and trimmed tab titles, then closes the form so the run ends and the
''' captured values can be asserted.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TheProgramStartsWithForm1AndItsTabs()
        Dim caption As String = Nothing
        Dim tabs As String() = Nothing
        Dim close As EventHandler = Sub()
                                        Dim form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                        If form Is Nothing OrElse Not form.Visible Then Return
                                        caption = form.Button5.Text
                                        tabs = form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text.Trim()).ToArray()
                                        form.Close()
                                    End Sub
        AddHandler Application.Idle, close
        Try
            Global.WindowsApplication1.My.MyApplication.Main(New String() {})
        Finally
            ' Unhooked even if Main throws, so forms opened by later tests are not captured or
            ' closed by it.
            RemoveHandler Application.Idle, close
        End Try
        Assert.Equal("Connection", caption)
        Assert.Equal({"State", "Network", "Beacon", "T N C", "G P S", "Data monitoring", "Internal debugging", "Firmware History"}, tabs)
    End Sub
End Class
