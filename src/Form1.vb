' Lets the user replace the Windows XP boot splash and the logon screen from one form. Each
' boot-screen handler follows the same steps. It makes sure boot.ini holds TextBox1's entry, then
' replaces boot.bmp in the Windows folder with a bundled or user-picked bitmap. Each logon-screen
' handler copies an executable to the system drive root and points the Winlogon UIHost registry
' value at that copy. Both paths depend on the two fields set when the form is constructed, and
' they need write access to the drive root, the Windows folder and HKEY_LOCAL_MACHINE.
Imports System.Drawing.Color
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.FontFamily
Imports System.Drawing.RectangleF
Imports System.Drawing.Drawing2D
Imports System.Drawing.Font
Imports System.Drawing.FontStyle
Imports System.Drawing.Pen
Imports System.Drawing.Point
Imports System.Drawing.Rectangle
Imports System.Drawing.Brush
Imports System.Drawing.Size
Imports Ionic.Zip
Imports Microsoft.Win32
Imports System.IO
Imports System.Environment
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Diagnostics.Process


Public Class Form1

    ''' <summary>
    ''' Holds the value of the windir environment variable, for example "C:\WINDOWS"; every boot.bmp
    ''' path is built from it.
    ''' </summary>
    Public windowsFolder As String = Environment.GetEnvironmentVariable("windir")

    ''' <summary>
    ''' The first three characters give the drive root with its backslash, so "C:\WINDOWS" becomes
    ''' "C:\" and driveRoot + "boot.ini" becomes "C:\boot.ini". This runs as a field initializer, so
    ''' if windir is unset or shorter than three characters, the form fails to construct.
    ''' </summary>
    Public driveRoot As String = windowsFolder.Substring(0, 3)
    ''' <summary>
    ''' Success dialog shared by most boot-screen handlers. It is reached only after the copy
    ''' returns, because any exception earlier in a handler skips it.
    ''' </summary>
    Private Sub message()
        MsgBox("Success ", MsgBoxStyle.Information, "Zenlano")

    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        ' Appends TextBox1's boot entry to the end of boot.ini unless boot.ini already holds it,
        ' and keeps the text already there. The entry carries /bootlogo /noguiboot, which makes
        ' the loader show boot.bmp from the Windows folder. boot.ini is written before the bitmap
        ' is copied, so a failed copy still leaves the appended entry in place.
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)

        ' Delete does nothing when boot.bmp is absent, so a first run does not fail here. The copy
        ' below also passes overwrite True, so an existing file would be replaced either way.
        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\boot1.bmp", windowsFolder + "\boot.bmp", True)

        message()

    End Sub

    ''' <summary>
    ''' Runs the same steps as Button1. The boot-screen handlers differ only in which bitmap under
    ''' data\files they copy.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' AndAlso keeps ReadAllText from running when boot.ini is missing; in that case the append
        ' creates boot.ini holding only TextBox1's text. Contains is an exact, case-sensitive
        ' substring test, so an entry that differs only in case or spacing is appended again.
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)


        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\homer.bmp", windowsFolder + "\boot.bmp", True)
        message()


    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click

        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)
        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\mario.bmp", windowsFolder + "\boot.bmp", True)
        message()


    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)


        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\warp.bmp", windowsFolder + "\boot.bmp", True)
        message()

    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)


        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\toon.bmp", windowsFolder + "\boot.bmp", True)
        message()


    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)
        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\boot3.bmp", windowsFolder + "\boot.bmp", True)
        ' Unlike the other boot-screen handlers, this one shows its own plain message box instead
        ' of calling message().
        MsgBox("success")

    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click

        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)
        System.IO.File.Delete(windowsFolder + "\boot.bmp")

        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\boot.bmp", windowsFolder + "\boot.bmp", True)

        message()


    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click

    End Sub
  
    ''' <summary>
    ''' Each bundled logon handler does the same thing. It copies an executable from the data folder
    ''' to the drive root, then stores the copy's full path, for example "C:\leaves.exe", as UIHost.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        Dim newfilename As String
        Dim newfile As String
        newfile = Application.StartupPath + "\data\leaves.exe"
        newfilename = driveRoot + "leaves.exe"

        ' The old root copy is removed only when the bundled source exists. File.Copy below has no
        ' overwrite flag, so it would throw if the destination were still present.
        If File.Exists(newfile) Then
            If File.Exists(newfilename) Then
                File.Delete(newfilename)
            End If
        End If
        ' If the bundled file is missing, this throws FileNotFoundException before the registry is
        ' touched, so UIHost keeps its previous value.
        File.Copy(newfile, newfilename)
        ' The dialog is modal, so the registry write below waits until the user dismisses it.
        MsgBox("please wait applying settings", MsgBoxStyle.Critical, "zenlano")

        ' Registry.SetValue creates the value if it is absent and stores it as a string. Writing
        ' under HKEY_LOCAL_MACHINE needs administrative rights; otherwise it throws and the
        ' success box is not shown.
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "UIHost", newfilename)
        MsgBox("logon screen succesfully applied", MsgBoxStyle.Information, "zenlano")


    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click

        Dim newfilename As String
        Dim newfile As String
        newfile = Application.StartupPath + "\data\mac.exe"
        newfilename = driveRoot + "mac.exe"
        If File.Exists(newfile) Then
            If File.Exists(newfilename) Then
                File.Delete(newfilename)
            End If
        End If
        File.Copy(newfile, newfilename)
        MsgBox("please wait applying settings", MsgBoxStyle.Critical, "zenlano")

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "UIHost", newfilename)
        MsgBox("logon screen succesfully applied", MsgBoxStyle.Information, "zenlano")

    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        Dim newfilename As String
        Dim newfile As String
        newfile = Application.StartupPath + "\data\merry.exe"
        newfilename = driveRoot + "merry.exe"
        If File.Exists(newfile) Then
            If File.Exists(newfilename) Then
                File.Delete(newfilename)
            End If
        End If
        File.Copy(newfile, newfilename)
        MsgBox("please wait applying settings", MsgBoxStyle.Critical, "zenlano")

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "UIHost", newfilename)
        MsgBox("logon screen succesfully applied", MsgBoxStyle.Information, "zenlano")

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Zenlano Logonscreenchanger xp verison 1.0.2 copyright ixralia vallelio zenlano.example ", MsgBoxStyle.Information, "zenlano")

    End Sub
    ''' <summary>
    ''' Lets the user pick a .bootskin file, reads it as a zip archive and unpacks it into the skins
    ''' folder on the drive root.
    ''' </summary>
    Private Sub MyExtract()


        Dim open As New OpenFileDialog

        open.Filter = "bootskin files | *.bootskin"
        If (open.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The clearing step uses the fixed path c:\skins while extraction targets driveRoot +
            ' "skins", so the two match only when Windows is on C:. GetFiles throws if c:\skins
            ' does not exist, which ends the method before extraction. Only top-level files are
            ' deleted; subfolders stay.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles("c:\skins")

                File.Delete(foundFile)
            Next
            Dim source As String
            source = open.FileName
            Dim path As String
            path = driveRoot + "skins"
            ' The Using block disposes the archive, which releases its file handle even if an
            ' extraction throws.
            Using zip1 As ZipFile = ZipFile.Read(source)

                ' here, we extract every entry, but we could extract conditionally
                ' based on entry name, size, date, checkbox status, etc.   
                Dim e As ZipEntry
                For Each e In zip1

                    ' Each entry is written under path with its relative folder structure, and
                    ' OverwriteSilently replaces same-named files without prompting.
                    e.Extract(path, ExtractExistingFileAction.OverwriteSilently)

                Next

            End Using

            For Each foundFile As String In My.Computer.FileSystem.GetFiles(
 driveRoot + "skins", FileIO.SearchOption.SearchAllSubDirectories, "*.bmp")

            Next

        End If
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MyExtract()
       
    End Sub

    ''' <summary>
    ''' Hides rather than closes Form1, so the application keeps running and Form1 keeps its state.
    ''' Form2 here is the project's default form instance.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.Hide()
        Form2.Show()
        
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Dim open As New OpenFileDialog
        ' The title and filter only describe the expected format. Nothing checks colour depth or
        ' size, so whatever file is chosen is copied as boot.bmp.
        open.Title = "Browse 16 color bitmap of resolution 640 by 480"
        open.Filter = "16 color bitmap 640 by 480  (*.bmp) | *.bmp"

        If (open.ShowDialog() = Windows.Forms.DialogResult.OK) Then
          
            ' boot.ini is changed only after the user presses OK, so cancelling leaves both
            ' boot.ini and boot.bmp untouched.
            If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)
            System.IO.File.Delete(windowsFolder + "\boot.bmp")

            My.Computer.FileSystem.CopyFile(open.FileName, windowsFolder + "\boot.bmp", True)

            message()


        End If


    End Sub

    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        MsgBox("Join our forums at www.zenlano.example ", MsgBoxStyle.Information, "ixralia orange")

    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        Dim newfilename As String
        Dim newfile As String
        newfile = Application.StartupPath + "\data\black.exe"
        newfilename = driveRoot + "black.exe"
        If File.Exists(newfile) Then
            If File.Exists(newfilename) Then
                File.Delete(newfilename)
            End If
        End If
        File.Copy(newfile, newfilename)
        MsgBox("please wait applying settings", MsgBoxStyle.Critical, "zenlano")

        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "UIHost", newfilename)
        MsgBox("logon screen succesfully applied", MsgBoxStyle.Information, "zenlano")


    End Sub

    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)

        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\4.bmp", windowsFolder + "\boot.bmp", True)
        message()


    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        If Not (File.Exists(driveRoot + "boot.ini") AndAlso File.ReadAllText(driveRoot + "boot.ini").Contains(TextBox1.Text)) Then My.Computer.FileSystem.WriteAllText(driveRoot + "boot.ini", TextBox1.Text, True)

        System.IO.File.Delete(windowsFolder + "\boot.bmp")
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\files\wl.bmp", windowsFolder + "\boot.bmp", True)
        message()


    End Sub

    ''' <summary>
    ''' Works like the bundled logon handlers but with a user-picked executable. The copy keeps the
    ''' chosen file's name at the drive root, for example D:\themes\x.exe becomes C:\x.exe.
    ''' </summary>
    Private Sub Button12_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click

        Dim open As New OpenFileDialog
        open.Title = "Browse xp login screen file"
        open.Filter = "xp login file (*.exe) | *.exe"
        If (open.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Dim newfilename As String

            Dim newfile As String
            newfile = open.FileName
            newfilename = driveRoot + Path.GetFileName(newfile)
            If File.Exists(newfile) Then
                If File.Exists(newfilename) Then
                    File.Delete(newfilename)
                End If
            End If
            File.Copy(newfile, newfilename)
            MsgBox("please wait applying settings", MsgBoxStyle.Critical, "zenlano")

            ' UIHost gets the path of the root copy, not the picked original, so the original can
            ' be moved or deleted afterwards without affecting the setting.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", "UIHost", newfilename)
            MsgBox("logon screen succesfully applied", MsgBoxStyle.Information, "zenlano")


        End If

    End Sub
End Class
