''' <summary>
''' The tests of one class run one after another, so those that change the working folder never
''' overlap.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Searches nested controls too and takes the first match, so it throws when no control has
    ''' that name.
    ''' </summary>
    Private Shared Function Link(form As Form, name As String) As LinkLabel
        Return CType(form.Controls.Find(name, True)(0), LinkLabel)
    End Function

    <Fact>
    Public Sub StartShowsTitleHeaderReleasesInOrderAndChannelBelow()
        Using form As New DJIGOAPK.Form1()
            Assert.Equal("DJI GO APK by Example Author", form.Text)
            Assert.Equal("DJI GO APK", form.Controls.Find("Label1", False)(0).Text)
            Dim panels = {form.Controls.Find("Panel1", False)(0), form.Controls.Find("Panel2", False)(0)}
            For Each p In {0, 1}
                ' Sorting by Top lets the name check below prove top-to-bottom numbering: panel 0
                ' holds LinkLabel1 to 21, panel 1 holds LinkLabel22 to 42.
                Dim rows = panels(p).Controls.Cast(Of LinkLabel)().OrderBy(Function(l) l.Top).ToList()
                Assert.Equal(Enumerable.Range(21 * p + 1, 21).Select(Function(n) "LinkLabel" & n), rows.Select(Function(l) l.Name))
                ' Dropping the first 8 characters and the last 4 (".apk") leaves the version, such
                ' as 2.0.2. Version compares each part as a number, so 3.1.59 ranks above 3.1.5.
                Dim versions = rows.Select(Function(l) New Version(l.Text.Substring(8, l.Text.Length - 12))).ToList()
                ' Each of the 20 adjacent pairs must rise strictly, so a repeated version fails as
                ' well.
                For i = 1 To 20
                    Assert.True(versions(i - 1) < versions(i), rows(i).Text)
                Next
                Assert.All(rows, Sub(l) Assert.True(panels(p).ClientRectangle.Contains(l.Bounds), l.Text))
            Next
            Assert.Equal({"DJI GO v2.0.2.apk", "DJI GO v3.1.5.apk"}, {Link(form, "LinkLabel1").Text, Link(form, "LinkLabel22").Text})
            Assert.Equal({"DJI GO v3.1.4.apk", "DJI GO v3.1.59.apk"}, {Link(form, "LinkLabel21").Text, Link(form, "LinkLabel42").Text})
            Dim channel = Link(form, "LinkLabel43")
            Assert.Equal(Color.Red, channel.LinkColor)
            ' The channel link must start at or below the lower edge of whichever panel reaches
            ' lowest.
            Assert.True(channel.Top >= panels.Max(Function(p) p.Bottom))
        End Using
    End Sub

    ''' <summary>
    ''' Clicks the link as a mouse click does, from a working folder in which stubs/browser is
    ''' registered for the expected address alone, and returns what the stand-in recorded.
    ''' </summary>
    Private Shared Function Click(name As String, address As String) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The address itself becomes a relative path, with its slashes making subfolders, so the
        ' browser stub is found under that address only from this working folder.
        Dim registered = Path.Combine(folder, address)
        Directory.CreateDirectory(Path.GetDirectoryName(registered))
        ' Waiting for ln ensures the link exists before the click.
        Process.Start("ln", "-s """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "browser") & """ """ & registered & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            Using form As New DJIGOAPK.Form1()
                Dim label = Link(form, name)
                ' OnLinkClicked is protected, so reflection invokes it with the first link,
                ' raising LinkClicked.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
            End Using
        Finally
            ' Restoring in Finally keeps a failed click from leaving later tests in the temporary
            ' folder.
            Environment.CurrentDirectory = before
        End Try
        Dim opened = Path.Combine(folder, "opened.txt")
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' Polls every 20 ms until the record ends with a line feed or 10 seconds pass; the read
        ' below throws if no file appeared.
        Do Until File.Exists(opened) AndAlso File.ReadAllText(opened).EndsWith(vbLf) OrElse DateTime.Now > deadline
            Threading.Thread.Sleep(20)
        Loop
        Dim recorded = File.ReadAllText(opened)
        Directory.Delete(folder, True)
        Return recorded
    End Function

    <Fact>
    Public Sub EachReleaseLinkOpensItsReleasePage()
        For n = 1 To 42
            ' Two-digit padding maps link 7 to id 07.
            Dim address = "https://drive.google.com/open?id=EXAMPLE_FILE_ID_" & n.ToString("00")
            Assert.Equal(address & vbLf, Click("LinkLabel" & n, address))
        Next
    End Sub

    <Fact>
    Public Sub ChannelLinkOpensTheVideoChannel()
        Assert.Equal("https://videos.example/c/examplechannel" & vbLf, Click("LinkLabel43", "https://videos.example/c/examplechannel"))
    End Sub
End Class
