' Switches where two fixed host names resolve by rewriting the Windows hosts file, and lets the
' user drag the window by its status label. Each server button deletes the hosts file, sets lblMsg
' to a status line, then recreates the file with the same commented header followed by two lines
' that map both names to one address chosen by that button. The turn-off button writes the header
' alone, and the custom button appends whatever TextBox1 holds. Two language buttons swap the
' captions of four controls, and the three lblMsg mouse handlers share IsDraggingForm and MousePos
' to move the form.
Imports System.Net
Imports System.IO
''' <summary>
''' The hosts file on disk is the only state the server buttons share: each click replaces it
''' completely, so whichever handler ran last decides where the names resolve, and nothing in the
''' form remembers which one that was apart from the text left in lblMsg.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set only by a left press on lblMsg and cleared only by a left release on it;
    ''' lblMsg_MouseMove moves the form only while this is True.
    ''' </summary>
    Private IsDraggingForm As Boolean = False
    ''' <summary>
    ''' Pointer position inside lblMsg at the moment of the left press, in label coordinates rather
    ''' than screen coordinates, so it stays valid however far the form has moved.
    ''' </summary>
    Private MousePos As New Point(0, 0)
    ''' <summary>
    ''' Deleting first and then opening in append mode replaces the file wholesale; appending
    ''' without the delete would add the lines after the existing content, so repeated clicks would
    ''' stack duplicate and conflicting mappings. If the hosts file is missing or cannot be deleted,
    ''' DeleteFile throws before the label changes, and with no Try in this handler the exception
    ''' leaves it unhandled.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        ' The status text is set after the delete but before the open, so if opening the new file
        ' fails the label already reports the new state while the hosts file is gone.
        lblMsg.Text = "      GTKA Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        ' Append True on a path that was just deleted creates a new empty file, so the finished
        ' file holds exactly the lines written below and nothing from before.
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        ' Every header line starts with '#' or is blank, so name lookups ignore them; only the
        ' mapping lines at the end change how names resolve.
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        ' Blank line keeps the header visually apart from the mapping lines; it has no effect on
        ' resolution.
        FileWriter.WriteLine("")
        ' Hosts entries are an address, whitespace and a name, one entry per line, so these two
        ' lines point both names at the same address. The other server buttons write this same
        ' pair with their own address, which is the only difference in the file between them.
        FileWriter.WriteLine("203.0.113.10 growtopia1.com")
        FileWriter.WriteLine("203.0.113.10 growtopia2.com")
        ' Close flushes the buffered lines to disk; until it runs the file may be empty or partly
        ' written.
        FileWriter.Close()
    End Sub
    ''' <summary>
    ''' Removes the redirection by writing the header alone: with no mapping lines left in the file,
    ''' both names go back to normal DNS lookups. The delete-then-append order and the unhandled
    ''' exception on a missing file are the same as in Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTPS Is Turn OFF / De-Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        ' Unlike the server buttons, no blank line and no mapping lines follow the header before
        ' the writer is closed.
        FileWriter.Close()
    End Sub

    ''' <summary>
    ''' Downloads a remote text file to C:\Server\Status.txt and shows its whole content in a
    ''' message box. Opening a stream to a well-known site acts only as a connectivity probe: its
    ''' content is never read, and if the request throws, control jumps to the Catch. Because the
    ''' Catch takes every exception, a failed download or a failed read also produces the same
    ''' offline message.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Try
            Using client = New WebClient
                Using stream = client.OpenRead("http://www.google.com")
                    ' This two-argument DownloadFile overload does not overwrite an existing file
                    ' and throws instead, so the copy from an earlier run is removed first.
                    If System.IO.File.Exists("C:\Server\Status.txt") Then My.Computer.FileSystem.DeleteFile("C:\Server\Status.txt")
                    My.Computer.Network.DownloadFile("http://IPVPS/PATH/NAME.TXT", "C:\Server\Status.txt")
                    ' The reader is closed before the message box opens, so the downloaded file is
                    ' not held open while the modal box waits for the user.
                    Dim sr As New StreamReader("C:\Server\Status.txt")
                    Dim text As String = sr.ReadToEnd()
                    sr.Close()
                    MessageBox.Show(text)
                End Using
            End Using
        Catch
            MessageBox.Show("Your Internet Is Offline")
        End Try

    End Sub
    ''' <summary>
    ''' Same probe, delete, download and display sequence as Button3_Click, but stored as
    ''' C:\Server\Changelog.txt; both fetch from the same remote address, so the two differ only in
    ''' the local file name.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Try
            Using client = New WebClient
                Using stream = client.OpenRead("http://www.google.com")
                    If System.IO.File.Exists("C:\Server\Changelog.txt") Then My.Computer.FileSystem.DeleteFile("C:\Server\Changelog.txt")
                    My.Computer.Network.DownloadFile("http://IPVPS/PATH/NAME.TXT", "C:\Server\Changelog.txt")
                    Dim sr As New StreamReader("C:\Server\Changelog.txt")
                    Dim text As String = sr.ReadToEnd()
                    sr.Close()
                    MessageBox.Show(text)
                End Using
            End Using
        Catch
            MessageBox.Show("Your Internet Is Offline")
        End Try
    End Sub
    ''' <summary>
    ''' This is the handler actually attached to Button3.Click. It performs the same delete, header
    ''' and two-line mapping as Button1_Click, with its own address for both names and its own
    ''' status text.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTSO Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.11 growtopia1.com")
        FileWriter.WriteLine("203.0.113.11 growtopia2.com")
        FileWriter.Close()
    End Sub

    ''' <summary>
    ''' This is the handler attached to Button4.Click. It uses the same rewrite sequence with a
    ''' different address, and it likewise throws out of the handler if the hosts file is absent
    ''' when clicked.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTBT Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.12 growtopia1.com")
        FileWriter.WriteLine("203.0.113.12 growtopia2.com")
        FileWriter.Close()
    End Sub
    ''' <summary>
    ''' Server button with its own address and status text; the header and the ordering of the steps
    ''' match every other server button, so editing the template means editing each handler
    ''' separately.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTPS 4 Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.13 growtopia1.com")
        FileWriter.WriteLine("203.0.113.13 growtopia2.com")
        FileWriter.Close()
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Same rewrite as the other server buttons; only the status string and the address on the two
    ''' mapping lines differ.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTCR Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.14 growtopia1.com")
        FileWriter.WriteLine("203.0.113.14 growtopia2.com")
        FileWriter.Close()
    End Sub
    ''' <summary>
    ''' Same rewrite pattern; the label text set here is the only in-app record that this mapping is
    ''' the active one.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTRS Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.15 growtopia1.com")
        FileWriter.WriteLine("203.0.113.15 growtopia2.com")
        FileWriter.Close()
    End Sub
    ''' <summary>
    ''' Same rewrite pattern with its own address, leaving both names pointed at it until another
    ''' button rewrites the file.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTPS 3 Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.16 growtopia1.com")
        FileWriter.WriteLine("203.0.113.16 growtopia2.com")
        FileWriter.Close()
    End Sub
    ''' <summary>
    ''' Environment.Exit ends the process at once with exit code 0. The hosts file keeps whatever
    ''' was written last, so quitting does not undo an active mapping; only Button2 restores the
    ''' header-only file.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Environment.Exit(0)
    End Sub
    ''' <summary>
    ''' Writes TextBox1.Text unchanged after the header, so the box must hold complete hosts
    ''' entries; the code neither checks nor formats the text. For example, an address followed by a
    ''' space and two host names on one line maps both names to that address. Empty text leaves the
    ''' header plus two blank lines, which maps nothing, and the prompt text placed by Button12 or
    ''' Button13 would be written into the file as it stands.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      Custom IP Is Turn ON / AKtif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        ' WriteLine adds one line break after the text; if the box allows several lines, the
        ' breaks inside it are kept, so several entries can be written in one click.
        FileWriter.WriteLine(TextBox1.Text)
        FileWriter.Close()
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
    ''' <summary>
    ''' Switches four captions to Turkish. Replacing TextBox1.Text discards anything the user has
    ''' typed there, so a custom entry must be written with Button11 before switching language.
    ''' Status strings set by the other buttons are not touched; they already carry both languages.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        TextBox1.Text = "Özel IP'nizi Buraya Yazdıktan Sonra Özel IP Butonuna Tıklayınız."
        Button11.Text = "ÖZEL IP"
        Button2.Text = "DE-AKTIF"
        Label2.Text = "İletişim: Admin#1234"
    End Sub

    ''' <summary>
    ''' English counterpart of Button12_Click, changing the same four controls and likewise
    ''' overwriting any text already in TextBox1.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        TextBox1.Text = "Write Your IP Here Then Touch Custom IP Button."
        Button11.Text = "CUSTOM IP"
        Button2.Text = "TURN OFF"
        Label2.Text = "Contact: Admin#1234"
    End Sub


    ''' <summary>
    ''' Only the left button starts a drag, so a right or middle press on the label leaves the form
    ''' in place.
    ''' </summary>
    Private Sub lblMsg_MouseDown(sender As Object, e As MouseEventArgs) Handles lblMsg.MouseDown
        If (e.Button = MouseButtons.Left) Then
            IsDraggingForm = True
            MousePos = e.Location
        End If
    End Sub

    ''' <summary>
    ''' Only a left release ends the drag. Windows Forms keeps the mouse captured by the label while
    ''' a button is held, so the release is still delivered here if the pointer has left the label.
    ''' </summary>
    Private Sub lblMsg_MouseUp(sender As Object, e As MouseEventArgs) Handles lblMsg.MouseUp
        If (e.Button = MouseButtons.Left) Then
            IsDraggingForm = False
        End If
    End Sub

    ''' <summary>
    ''' The form moves by the pointer's offset from where it was pressed. For example, pressed at
    ''' (10, 5) and now at (14, 8) moves the form by (4, 3); since the label moves with the form,
    ''' the pointer is back at (10, 5) inside it afterwards, so each move applies only the new
    ''' offset instead of a growing total.
    ''' </summary>
    Private Sub lblMsg_MouseMove(sender As Object, e As MouseEventArgs) Handles lblMsg.MouseMove
        If IsDraggingForm Then
            Me.Location = Me.Location + (e.Location - MousePos)
        End If
    End Sub

    ''' <summary>
    ''' Handler for Button8, the last server button; it follows the same delete, header and two-line
    ''' mapping sequence as the others, with its own address and status text.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        My.Computer.FileSystem.DeleteFile("C:\Windows\System32\drivers\etc\hosts")
        lblMsg.Text = "      GTFT Is Turn ON / Aktif"
        Dim FileWriter As StreamWriter
        FileWriter = My.Computer.FileSystem.OpenTextFileWriter("C:\Windows\System32\drivers\etc\hosts", True)
        FileWriter.WriteLine("# Copyright (c) 1993-2009 Microsoft Corp. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This is a sample HOSTS file used by Microsoft TCP/IP for Windows. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# This file contains the mappings of IP addresses to host names. Each ")
        FileWriter.WriteLine("# entry should be kept on an individual line. The IP address should ")
        FileWriter.WriteLine("# be placed in the first column followed by the corresponding host name. ")
        FileWriter.WriteLine("# The IP address and the host name should be separated by at least one ")
        FileWriter.WriteLine("# space. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# Additionally, comments (such as these) may be inserted on individual ")
        FileWriter.WriteLine("# lines or following the machine name denoted by a '#' symbol. ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("# For example: ")
        FileWriter.WriteLine("# ")
        FileWriter.WriteLine("#      102.54.94.97     rhino.acme.com          # source server ")
        FileWriter.WriteLine("#       38.25.63.10     x.acme.com              # x client host ")
        FileWriter.WriteLine(" ")
        FileWriter.WriteLine("# localhost name resolution is handled within DNS itself. ")
        FileWriter.WriteLine("#      127.0.0.1       localhost ")
        FileWriter.WriteLine("#      ::1             localhost ")
        FileWriter.WriteLine("")
        FileWriter.WriteLine("203.0.113.17 growtopia1.com")
        FileWriter.WriteLine("203.0.113.17 growtopia2.com")
        FileWriter.Close()
    End Sub
End Class
