Imports System.IO
Imports System.Reflection

Public Class LinkTests
    <Fact>
    Sub EachLinkHandsItsAddressToTheBrowser()
        Dim folder = Path.Combine(Path.GetTempPath(), "browsers-" & Guid.NewGuid().ToString("N"))
        Dim log = Path.Combine(folder, "opened.txt")
        Directory.CreateDirectory(folder)
        For Each browser In {"explorer", "iexplore.exe"}
            ' Each fake browser is a shell script that appends its own name and its arguments as
            ' one line to the log, so the test can read which program was started and with what
            ' address.
            File.WriteAllText(Path.Combine(folder, browser), "#!/bin/sh" & vbLf & "echo ""$(basename $0) $*"" >> '" & log & "'" & vbLf)
            ' WaitForExit makes sure the scripts are executable before any link is clicked.
            Process.Start("chmod", "+x " & Path.Combine(folder, browser)).WaitForExit()
        Next
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH, with the Unix ':' separator, makes these scripts win
        ' over any real program of the same name.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Dim opened As New List(Of String)
        Try
            WithForm("127.0.0.1", Sub(form)
                                      form.TextBox1.Text = "N0CALL"
                                      ' The -9 and -7 suffixes in the expected addresses come from
                                      ' these two boxes.
                                      form.TextBox40.Text = "9"
                                      form.TextBox45.Text = "7"
                                      ' OnLinkClicked is not public, so it is called through
                                      ' reflection with the label's first link, as a real click
                                      ' would be.
                                      Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
                                      For Each link In {form.LinkLabel1, form.LinkLabel2, form.LinkLabel3, form.LinkLabel4, form.LinkLabel5, form.LinkLabel6, form.LinkLabel7}
                                          ' The wait ends once the log has one more line than
                                          ' links counted so far, which pairs each launch with its
                                          ' link.
                                          Run(Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}),
                                              Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length > opened.Count)
                                          opened.Add(File.ReadAllLines(log).Last())
                                      Next
                                      Assert.Equal({"iexplore.exe http://aprs.fi/#!call=a%2FN0CALL-9&timerange=3600&tail=3600",
                                                    "iexplore.exe http://aprs.fi/?c=raw&call=N0CALL-9",
                                                    "iexplore.exe http://aprs.fi/#!call=a%2FN0CALL-7&timerange=3600&tail=3600",
                                                    "iexplore.exe http://aprs.fi/?c=raw&call=N0CALL-7",
                                                    "iexplore.exe http://aprs.fi/weather/N0CALL-7",
                                                    "explorer http://" & form.LinkLabel6.Text,
                                                    "explorer http://aprs.is"}, opened)
                                  End Sub)
        Finally
            ' Restoring PATH in Finally keeps the fake browsers away from later tests even when an
            ' assertion fails.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Sub CharacterCountersFollowTheirTextBoxes()
        WithForm("127.0.0.1", Sub(form)
                                  form.TextBox39.Text = "m/10"
                                  form.TextBox13.Text = "gateway"
                                  form.TextBox44.Text = "weather station"
                                  form.TextBox8.Text = "track"
                                  ' Each counter shows its box's length: "m/10" gives 4 and
                                  ' "weather station" gives 15.
                                  Assert.Equal({"4", "7", "15", "5"}, {form.Label80.Text, form.Label85.Text, form.Label86.Text, form.Label83.Text})
                              End Sub)
    End Sub

    <Fact>
    Sub TheLanguageSwitchSetsEnglishOrChineseCaptionsButKeepsConnection()
        WithForm("127.0.0.1", Sub(form)
                                  form.CheckBox13.Checked = True
                                  Assert.Equal({"Read", "Write", "Network", "Factory"}, {form.Button4.Text, form.Button6.Text, form.TabPage1.Text, form.Button7.Text})
                                  form.CheckBox13.Checked = False
                                  Assert.Equal({"读 取", "写 入", "网 络", "出厂设置"}, {form.Button4.Text, form.Button6.Text, form.TabPage1.Text, form.Button7.Text})
                                  ' Switching language changes captions only, and the connect
                                  ' button keeps its "Connection" text.
                                  Assert.Equal("Connection", form.Button5.Text)
                              End Sub)
    End Sub
End Class
