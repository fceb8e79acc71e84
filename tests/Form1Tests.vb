''' <summary>
''' Drives a real, shown Form1 through its controls, each test in a folder of its own that holds the
''' hosts stand-in file. The tests share one class, so xunit runs them one at a time and the current
''' directory they change is never changed by two at once.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Every test reads and writes the hosts file at this absolute path, so changing the current
    ''' directory in the constructor does not change which file is used.
    ''' </summary>
    Private Const HostsPath As String = "C:\Windows\System32\drivers\etc\hosts"
    ''' <summary>
    ''' The form is expected to write these lines at the start of the file, trailing spaces
    ''' included, because AssertHosts puts them in front of every expected tail.
    ''' </summary>
    Private Shared ReadOnly Header As String() = {
        "# Copyright (c) 1993-2009 Microsoft Corp. ",
        "# ",
        "# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ",
        "# ",
        "# This file contains the mappings of IP addresses to host names. Each ",
        "# entry should be kept on an individual line. The IP address should ",
        "# be placed in the first column followed by the corresponding host name. ",
        "# The IP address and the host name should be separated by at least one ",
        "# space. ",
        "# ",
        "# Additionally, comments (such as these) may be inserted on individual ",
        "# lines or following the machine name denoted by a '#' symbol. ",
        "# ",
        "# For example: ",
        "# ",
        "#      102.54.94.97     rhino.acme.com          # source server ",
        "#       38.25.63.10     x.acme.com              # x client host ",
        " ",
        "# localhost name resolution is handled within DNS itself. ",
        "#      127.0.0.1       localhost ",
        "#      ::1             localhost "}

    ''' <summary>
    ''' This is captured as a field initializer, before the constructor changes the current
    ''' directory, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly OldDirectory As String = Environment.CurrentDirectory
    ''' <summary>
    ''' The random name gives each test instance its own new folder under the temp path.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Form As SparkleProject.Form1

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        ' The file starts with one stale entry. Each expected file leaves it out, so a button must
        ' replace the whole file rather than append to it.
        File.WriteAllText(HostsPath, "127.0.0.1 old.example" & Environment.NewLine)
        Form = New SparkleProject.Form1()
        ' The form is shown before any click because PerformClick only raises Click when the
        ' button can be selected, and that requires it to be visible.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        ' The current directory is restored before the folder is deleted, because the process
        ' would otherwise still be using the folder it is trying to remove.
        Environment.CurrentDirectory = OldDirectory
        Directory.Delete(Folder, True)
    End Sub

    Private Function Find(name As String) As Control
        ' The lookup is by Name among the form's direct children only. A control nested in a
        ' container comes back as Nothing.
        Return Form.Controls(name)
    End Function

    Private Sub Click(name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    Private Sub AssertHosts(ParamArray tail As String())
        ' The whole file is compared line by line. Called with no tail, the file must hold exactly
        ' the header.
        Assert.Equal(Header.Concat(tail).ToArray(), File.ReadAllLines(HostsPath))
    End Sub

    <Fact>
    Public Sub EachServerButtonPointsBothHostNamesAtItsAddress()
        Dim servers = {("Button1", "GTKA", 10), ("Button3", "GTSO", 11), ("Button4", "GTBT", 12),
                       ("Button5", "GTPS 4", 13), ("Button6", "GTCR", 14), ("Button7", "GTRS", 15),
                       ("Button9", "GTPS 3", 16), ("Button8", "GTFT", 17)}
        For Each server In servers
            Click(server.Item1)
            Dim address = "203.0.113." & server.Item3
            ' Each click is checked against the full file, so a later button's entries must
            ' replace the earlier one's.
            AssertHosts("", address & " growtopia1.com", address & " growtopia2.com")
            Assert.Equal("      " & server.Item2 & " Is Turn ON / Aktif", Find("lblMsg").Text)
        Next
    End Sub

    <Fact>
    Public Sub TurnOffLeavesOnlyTheHeader()
        Click("Button1")
        Click("Button2")
        AssertHosts()
        Assert.Equal("      GTPS Is Turn OFF / De-Aktif", Find("lblMsg").Text)
    End Sub

    <Fact>
    Public Sub CustomIpWritesTheTypedLines()
        ' The two lines are separated by vbCrLf and must come back as two file lines after the
        ' blank line.
        Find("TextBox1").Text = "198.51.100.7 growtopia1.com" & vbCrLf & "198.51.100.7 growtopia2.com"
        Click("Button11")
        AssertHosts("", "198.51.100.7 growtopia1.com", "198.51.100.7 growtopia2.com")
        Assert.Equal("      Custom IP Is Turn ON / AKtif", Find("lblMsg").Text)
    End Sub

    <Fact>
    Public Sub LanguageButtonsSwitchTheLabels()
        Click("Button12")
        Assert.Equal("Özel IP'nizi Buraya Yazdıktan Sonra Özel IP Butonuna Tıklayınız.", Find("TextBox1").Text)
        Assert.Equal("ÖZEL IP", Find("Button11").Text)
        Assert.Equal("DE-AKTIF", Find("Button2").Text)
        Assert.Equal("İletişim: Admin#1234", Find("Label2").Text)
        Click("Button13")
        Assert.Equal("Write Your IP Here Then Touch Custom IP Button.", Find("TextBox1").Text)
        Assert.Equal("CUSTOM IP", Find("Button11").Text)
        Assert.Equal("TURN OFF", Find("Button2").Text)
        Assert.Equal("Contact: Admin#1234", Find("Label2").Text)
    End Sub

    Private Sub Mouse(eventName As String, button As MouseButtons, x As Integer, y As Integer)
        ' OnMouseDown, OnMouseMove and OnMouseUp are protected, so reflection calls them on lblMsg
        ' to raise its events. Coordinates are relative to the label.
        GetType(Control).GetMethod("OnMouse" & eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(Find("lblMsg"), {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub StatusLabelDragsTheWindowWithTheLeftButtonOnly()
        Form.Location = New Point(100, 100)
        Mouse("Down", MouseButtons.Right, 50, 10)
        Mouse("Move", MouseButtons.Right, 60, 15)
        Assert.Equal(New Point(100, 100), Form.Location)
        Mouse("Up", MouseButtons.Right, 60, 15)
        ' Left down at (50,10) then a move to (60,15) shifts the form by (10,5), from (100,100) to
        ' (110,105).
        Mouse("Down", MouseButtons.Left, 50, 10)
        Mouse("Move", MouseButtons.Left, 60, 15)
        Assert.Equal(New Point(110, 105), Form.Location)
        Mouse("Up", MouseButtons.Left, 60, 15)
        ' After the button is released, moving again leaves the form where it is.
        Mouse("Move", MouseButtons.None, 70, 20)
        Assert.Equal(New Point(110, 105), Form.Location)
    End Sub

    <Fact>
    Public Sub ServerButtonWithNoHostsFileThrowsAndWritesNothing()
        ' With the file gone, the handler's exception propagates through PerformClick and no file
        ' is created.
        File.Delete(HostsPath)
        Assert.Throws(Of FileNotFoundException)(Sub() Click("Button1"))
        Assert.False(File.Exists(HostsPath))
    End Sub
End Class
