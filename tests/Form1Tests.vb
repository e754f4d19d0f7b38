Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh instance with a new empty folder, and tests run one at a time because the
''' forms, current directory and windir variable are shared by the whole process.
''' </summary>
Public Class Form1Tests
    Inherits User

    <Fact>
    Public Sub OpensWithItsThirteenPictures()
        Dim form = OpenForm1()

        Assert.True(form.Visible)
        Assert.Equal("Logon Tweaker - Boot screens", form.Text)
        Assert.Equal(13, form.Controls.OfType(Of PictureBox)().Count(Function(p) p.Image IsNot Nothing))
    End Sub

    <Fact>
    Public Sub FeaturedBootScreensAppendTheEntryOnceAndReplaceBootBmp()
        Dim form = OpenForm1()
        ' Only the section header is written first, so the final check can tell whether the entry
        ' was added exactly once.
        File.WriteAllText("C:/boot.ini", "[operating systems]" & vbCrLf)
        Dim screens = {(form.Button1, "boot1"), (form.Button2, "homer"), (form.Button3, "mario"), (form.Button4, "warp"), (form.Button5, "toon"),
                       (form.Button6, "boot3"), (form.Button7, "boot"), (form.Button15, "4"), (form.Button16, "wl")}

        For Each screen In screens
            ' Each featured button shows exactly one message box.
            Assert.Single(Click(screen.Item1))
            ' Every click overwrites boot.bmp with that button's bitmap from the data files
            ' folder, so the check holds for each in turn.
            Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, "data", "files", screen.Item2 & ".bmp")), File.ReadAllBytes("C:/WINDOWS/boot.bmp"))
        Next

        ' After nine clicks the entry from TextBox1 appears once, not nine times.
        Assert.Equal("[operating systems]" & vbCrLf & form.TextBox1.Text, File.ReadAllText("C:/boot.ini"))
    End Sub

    <Fact>
    Public Sub FeaturedLogonScreensAreCopiedToTheDriveRootAndNamedInUIHost()
        Dim form = OpenForm1()

        For Each screen In {(form.Button10, "leaves"), (form.Button9, "mac"), (form.Button8, "merry"), (form.Button17, "black")}
            Dim copy = "C:/" & screen.Item2 & ".exe"
            Assert.Equal({"please wait applying settings", "logon screen succesfully applied"}, Click(screen.Item1))
            ' A different earlier copy at the root checks that the second click replaces it rather
            ' than keeping it.
            File.WriteAllText(copy, "an earlier copy")

            Click(screen.Item1)

            Assert.Equal(File.ReadAllText(Path.Combine(Application.StartupPath, "data", screen.Item2 & ".exe")), File.ReadAllText(copy))
            ' UIHost names the copy at the root, not the file under data.
            Assert.Equal(copy, Registry.GetValue(Winlogon, "UIHost", Nothing))
        Next
    End Sub

    <Fact>
    Public Sub CreateBootLogoAppliesTheChosenBitmapAndCancelLeavesAll()
        Dim form = OpenForm1()
        ' In a folder of its own, so that the folder the dialog shows holds no bitmap.
        Directory.CreateDirectory("pictures")
        File.WriteAllText("pictures/mine.bmp", "the user's bitmap")

        ' Cancel shows no message and writes neither file.
        Assert.Empty(Click(form.Button13))
        Assert.False(File.Exists("C:/boot.ini") OrElse File.Exists("C:/WINDOWS/boot.bmp"))

        ' The full path is typed because the dialog opens elsewhere, and one message follows.
        Assert.Single(Click(form.Button13, Path.GetFullPath("pictures/mine.bmp")))
        Assert.Equal(form.TextBox1.Text, File.ReadAllText("C:/boot.ini"))
        Assert.Equal("the user's bitmap", File.ReadAllText("C:/WINDOWS/boot.bmp"))
    End Sub

    <Fact>
    Public Sub CreateLoginScreenCopiesTheChosenProgramUnderItsOwnName()
        Dim form = OpenForm1()
        File.WriteAllText("mine.exe", "the user's logon screen")
        ' A known UIHost value lets the Cancel case prove the registry is left untouched.
        Registry.SetValue(Winlogon, "UIHost", "logonui.exe")

        Assert.Empty(Click(form.Button12))
        Assert.False(File.Exists("C:/mine.exe"))
        Assert.Equal("logonui.exe", Registry.GetValue(Winlogon, "UIHost", Nothing))

        Assert.Equal(2, Click(form.Button12, Path.GetFullPath("mine.exe")).Count)
        Assert.Equal("the user's logon screen", File.ReadAllText("C:/mine.exe"))
        Assert.Equal("C:/mine.exe", Registry.GetValue(Winlogon, "UIHost", Nothing))
    End Sub

    <Fact>
    Public Sub HelpShowsTheForumsMessage()
        Assert.Equal({"Join our forums at www.zenlano.example "}, Click(OpenForm1().Button14))
    End Sub
End Class
