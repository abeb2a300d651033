'One test a job of frmMain. The tests share one class, so they run one at a time.
Public Class frmMainTests

    ''' <summary>
    ''' Allowed character sets for checking passwords; in Other the doubled quote at the end is a
    ''' single quote character in VB, so that set ends with one double quote.
    ''' </summary>
    Private Const Digits As String = "0123456789"
    Private Const Upper As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Private Const Lower As String = "abcdefghijklmnopqrstuvwxyz"
    Private Const Other As String = "`~!@#$%^&*()-=_+[]{};':,./<>?"""

    'Creates the window and shows it, as the program does at start.
    Private Shared Function ShowForm() As frmMain
        Dim form As New frmMain()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Fails on the first character of the password that is not in chars; an empty password passes,
    ''' since xUnit's Assert.All has nothing to check.
    ''' </summary>
    Private Shared Sub AssertOnlyFrom(ByVal chars As String, ByVal password As String)
        Assert.All(password.ToCharArray(), Sub(c) Assert.Contains(CStr(c), chars))
    End Sub

    'Raises an event of a control through its protected On method, as a user's action does.
    Private Shared Sub Raise(ByVal control As Control, ByVal onMethod As String, ByVal e As EventArgs)
        ' Looks up the non-public instance method by name and passes the same args object, so
        ' anything the handler sets on it, such as Handled, can be read back by the caller.
        control.GetType().GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    'Raises KeyPress on the length box and tells whether the key was refused.
    Private Shared Function Refused(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        ' True here means the form's KeyPress handler marked the key as refused.
        Return e.Handled
    End Function

    <Fact>
    Public Sub StartShowsSixLettersOrDigits()
        Using form = ShowForm()
            Assert.Equal(6, form.txtPwdValue.Text.Length)
            AssertOnlyFrom(Digits & Upper & Lower, form.txtPwdValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateMakesANewPasswordOfTheLengthFromTheCheckedKinds()
        Using form = ShowForm()
            ' Length and kinds are changed before before is read, so only the button click can
            ' make the password differ; with 40 characters from 36, a repeat is practically
            ' impossible.
            form.txtPwdLen.Text = "40"
            form.chkBoxlChar.Checked = False
            Dim before = form.txtPwdValue.Text
            form.btnGetPWD.PerformClick()
            Assert.Equal(40, form.txtPwdValue.Text.Length)
            Assert.NotEqual(before, form.txtPwdValue.Text)
            AssertOnlyFrom(Digits & Upper, form.txtPwdValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LengthBoxRegeneratesAndFiltersKeys()
        Using form = ShowForm()
            form.txtPwdLen.Text = "12"
            Assert.Equal(12, form.txtPwdValue.Text.Length)
            ' Setting the length box text alone regenerates the password, and an empty length
            ' gives an empty password.
            form.txtPwdLen.Text = ""
            Assert.Equal("", form.txtPwdValue.Text)

            form.txtPwdLen.Text = "1"
            ' The caret is placed at the end, so the check sees the key as typed after the
            ' existing digits.
            form.txtPwdLen.Select(1, 0)
            Assert.True(Refused(form.txtPwdLen, "a"c))
            Assert.False(Refused(form.txtPwdLen, "7"c))
            Assert.False(Refused(form.txtPwdLen, ControlChars.Back))
            form.txtPwdLen.Text = "123"
            form.txtPwdLen.Select(3, 0)
            ' With three digits already present a fourth digit is refused, while letters are
            ' refused at any length and Backspace is always let through.
            Assert.True(Refused(form.txtPwdLen, "4"c))
        End Using
    End Sub

    <Fact>
    Public Sub KindsLimitThePasswordAndOneStaysChecked()
        Using form = ShowForm()
            ' A long password makes a stray character from another set very likely to show up if
            ' the filter failed.
            form.txtPwdLen.Text = "60"
            Dim boxes = {form.chkBoxnChar, form.chkBoxuChar, form.chkBoxlChar, form.chkBoxoChar}
            Dim sets = {Digits, Upper, Lower, Other}
            For i = 0 To 3
                ' Checking the next box before unchecking the others keeps at least one checked at
                ' every step, so only the final uncheck tests that the form keeps the last box on.
                boxes(i).Checked = True
                For j = 0 To 3
                    If j <> i Then boxes(j).Checked = False
                Next
                AssertOnlyFrom(sets(i), form.txtPwdValue.Text)
                boxes(i).Checked = False
                Assert.True(boxes(i).Checked)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsThePasswordOnTheClipboard()
        Using form = ShowForm()
            form.btnAffix.PerformClick()
            Assert.Equal(form.txtPwdValue.Text, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteLinkHandsOnTheAddressAndIgnoresFailure()
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim marker = IO.Path.Combine(dir, "opened")
        'The opener's stand-in: an executable under the address's own path, which Mono tries first.
        Dim opener = IO.Path.Combine(dir, "http:", "www.nimbus.example")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(opener))
        Dim saved = Environment.CurrentDirectory
        Using form = ShowForm()
            Dim click = Sub() Raise(form.lLinkCopyright, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.lLinkCopyright.Links(0)))
            Try
                ' The working directory becomes the temporary folder so the address resolves to
                ' the file made there; the first click runs before that file exists and must not
                ' throw.
                Environment.CurrentDirectory = dir
                click()

                ' The script creates the marker file when run, and chmod makes it executable.
                IO.File.WriteAllText(opener, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
                Diagnostics.Process.Start("chmod", "+x """ & opener & """").WaitForExit()
                click()
                Dim waited = 0
                ' The opened program runs as a separate process, so the test polls for the marker
                ' for up to ten seconds in 100 ms steps.
                While Not IO.File.Exists(marker) And waited < 10000
                    Threading.Thread.Sleep(100)
                    waited += 100
                End While
                Assert.True(IO.File.Exists(marker))
            Finally
                Environment.CurrentDirectory = saved
                IO.Directory.Delete(dir, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheForm()
        ' No Using block here: Close on a form opened with Show disposes it, which IsDisposed then
        ' confirms.
        Dim form = ShowForm()
        form.btnCloseMF.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
