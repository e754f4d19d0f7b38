Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Logonscreenchangerxp1._0._1

''' <summary>
''' Works the program as a user does: a folder that stands in for the system drive, Form1 opened
''' from the main form, and each modal window that a click opens answered.
''' </summary>
Public MustInherit Class User
    Implements IDisposable

    Friend ReadOnly Forms As Global.Logonscreenchangerxp1._0._1.My.MyProject.MyForms = Global.Logonscreenchangerxp1._0._1.My.MyProject.Forms
    Protected Const Winlogon As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"

    Private ReadOnly drive As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(drive, "C:", "WINDOWS"))
        Environment.CurrentDirectory = drive
        Environment.SetEnvironmentVariable("windir", "C:/WINDOWS")
    End Sub

    Friend Function OpenForm1() As Form1
        Forms.Form2.Show()
        Forms.Form2.Button1.PerformClick()
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Clicks the button and answers what it opens: a message box with OK, a file dialog by typing
    ''' fileName and pressing Open, or with Cancel when fileName is Nothing. Returns the text of
    ''' each message box, in order.
    ''' </summary>
    Protected Function Click(ByVal button As Button, Optional ByVal fileName As String = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso answered.Add(f)).ToList()
                    Dim buttons = window.Controls.OfType(Of Button)()
                    Dim nameBox = window.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                    If nameBox Is Nothing Then
                        shown.Add(CStr(window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)))
                        buttons.First(Function(b) b.Text = "OK").PerformClick()
                    ElseIf fileName Is Nothing Then
                        buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                    Else
                        nameBox.Text = fileName
                        buttons.First(Function(b) b.Text = "Open").PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        ' Mono's file dialog opens next time in the last folder it showed, so that folder stays; a
        ' bitmap left in it would start Mono's thumbnail thread, which deadlocks with a quick answer.
        For Each bitmap In Directory.GetFiles(drive, "*.bmp", SearchOption.AllDirectories)
            File.Delete(bitmap)
        Next
    End Sub
End Class
