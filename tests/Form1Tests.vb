''' <summary>
''' Drives Form1 as the program builds it: controls are found by name, and a control reads
''' Visible only while its tab page is the selected one.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub SelectTab(name As String)
        CType(Find("TabControl1"), TabControl).SelectedTab = CType(Find(name), TabPage)
    End Sub

    ''' <summary>The names of the visible controls i1 to i12, t1 to t12 or x1 to x12, e.g. "i9".</summary>
    Private Function Shown(prefix As String) As String
        Return String.Join(" ", Enumerable.Range(1, 12).Select(Function(n) prefix & n).Where(Function(name) Find(name).Visible))
    End Function

    ''' <summary>Searches a name on the lookup tab and returns the icons shown.</summary>
    Private Function Search(typed As String) As String
        SelectTab("TabPage2")
        Find("TextBox1").Text = typed
        CType(Find("search"), Button).PerformClick()
        Return Shown("i")
    End Function

    ''' <summary>Picks a name in a row's box and returns the row's visible markers: "t", "x", "tx" or "".</summary>
    Private Function Pick(row As Integer, name As String) As String
        SelectTab("TabPage4")
        Dim box = CType(Find("ComboBox" & row), ComboBox)
        box.SelectedIndex = box.Items.IndexOf(name)
        Return If(Find("t" & row).Visible, "t", "") & If(Find("x" & row).Visible, "x", "")
    End Function

    ''' <summary>
    '''  ALSA's default device becomes a pipe to cat, whose output is the program's standard output,
    '''  so the sound the program plays can be read here. Once this test stops reading, the full pipe
    '''  holds the player back.
    ''' </summary>
    <Fact>
    Public Sub Start_ExeStaysUpWithItsWindowAndLoopsTheMusic()
        Dim alsa = IO.Path.GetTempFileName()
        IO.File.WriteAllText(alsa, "pcm.null { type null }" & vbLf & "pcm.!default { type file slave.pcm ""null"" file ""|cat"" format ""raw"" }" & vbLf)
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "part.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        info.EnvironmentVariables("ALSA_CONFIG_PATH") = alsa
        Using program = Process.Start(info)
            ' More bytes than the silent placeholder WAV holds, so the sound has looped.
            Dim played = 0, buffer(65535) As Byte
            Dim deadline = Date.Now.AddSeconds(20)
            Do While played < 100000 AndAlso Date.Now < deadline
                Dim read = program.StandardOutput.BaseStream.ReadAsync(buffer, 0, buffer.Length)
                If Not read.Wait(deadline - Date.Now) OrElse read.Result = 0 Then Exit Do
                played += read.Result
            Loop
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited)
            Assert.True(played >= 100000, played & " bytes played")
        End Using
        IO.File.Delete(alsa)
    End Sub

    <Fact>
    Public Sub Search_ShowsTheSignsIconAndStory()
        Assert.Equal("i9", Search("射手座"))
        Assert.StartsWith("從前有個半人半馬族", Find("Label1").Text)
    End Sub

    <Fact>
    Public Sub Search_EachNameShowsOnlyItsOwnIcon()
        Dim names = {"牡羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "人馬座", "射手座", "山羊座", "摩羯座", "水瓶座", "雙魚座", "白羊座"}
        Dim icons = {1, 2, 3, 4, 5, 6, 7, 8, 9, 9, 10, 10, 11, 12, 1}
        For n = 0 To names.Length - 1
            Assert.Equal("i" & icons(n), Search(names(n)))
        Next
        Search("射手座")
        Assert.Equal("i2", Search("金牛座"))
    End Sub

    <Fact>
    Public Sub Search_BothNamesOfASignGiveTheSameIconAndStory()
        For Each pair In {({"人馬座", "射手座"}), ({"牡羊座", "白羊座"}), ({"山羊座", "摩羯座"})}
            Dim icon = Search(pair(0))
            Dim story = Find("Label1").Text
            Assert.Equal(icon, Search(pair(1)))
            Assert.Equal(story, Find("Label1").Text)
        Next
    End Sub

    <Fact>
    Public Sub Search_EmptyOrTrailingSpaceShowsErrorAndNoIcon()
        For Each typed In {"", "射手座 "}
            Search("射手座")
            Assert.Equal("", Search(typed))
            Assert.Equal("輸入錯誤", Find("Label1").Text)
        Next
    End Sub

    <Fact>
    Public Sub Game_RightNameShowsTickAndWrongNameCross()
        Assert.Equal("t", Pick(1, "白羊座"))
        Assert.Equal("x", Pick(1, "金牛座"))
    End Sub

    <Fact>
    Public Sub Game_EachRowAcceptsOnlyItsAnswer()
        Dim answers = {"白羊座", "雙魚座", "射手座", "巨蟹座", "天秤座", "水瓶座", "摩羯座", "處女座", "金牛座", "獅子座", "雙子座", "天蠍座"}
        For row = 1 To 12
            Assert.Equal("x", Pick(row, answers(row Mod 12)))
            Assert.Equal("t", Pick(row, answers(row - 1)))
        Next
    End Sub

    <Fact>
    Public Sub Restart_HidesAllMarkersAndResetsEachBox()
        Pick(1, "白羊座")
        Pick(2, "白羊座")
        CType(Find("Button13"), Button).PerformClick()
        Assert.Equal("", Shown("t") & Shown("x"))
        For row = 1 To 12
            Assert.Equal("選擇", Find("ComboBox" & row).Text)
        Next
        Assert.Equal("t", Pick(1, "白羊座"))
    End Sub
End Class
