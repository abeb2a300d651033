' Generates a random password from the character sets chosen by four checkboxes and the length
' typed into a text box, and can copy the result to the clipboard. Loading the form and every
' change to a checkbox or to the length text call GetPwd, which rebuilds the character pool and
' draws each character with a cryptographic random number generator. The checkbox handlers
' re-check a box the user clears when no other box is checked. The length box's key filter admits
' only digits and backspace.
Imports System.Security.Cryptography

Public Class frmMain

    '关闭窗体
    Private Sub btnCloseMF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseMF.Click
        Me.Close()
    End Sub
    '获取密码
    Private Sub btnGetPWD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPWD.Click
        GetPwd()
    End Sub
    '打开网站
    Private Sub lLinkCopyright_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lLinkCopyright.LinkClicked
        Try
            ' Opens the link through the shell; any exception is swallowed so a failed launch
            ' leaves the form running.
            System.Diagnostics.Process.Start("http://www.nimbus.example")
        Catch ex As Exception
        End Try
    End Sub
    '窗体加载
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the password box as soon as the form appears.
        Call GetPwd()
    End Sub
    '密码编辑框内容变化
    Private Sub txtPwdValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPwdValue.TextChanged
    End Sub
    '检测选项
    Private Sub chkBoxnChar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxnChar.CheckedChanged
        ' Setting Checked back to True raises this handler again, so GetPwd runs once more after
        ' that.
        If chkBoxnChar.CheckState = CheckState.Unchecked Then
            If chkBoxuChar.CheckState = CheckState.Unchecked And chkBoxlChar.CheckState = CheckState.Unchecked And chkBoxoChar.CheckState = CheckState.Unchecked Then
                chkBoxnChar.Checked = True
            End If
        End If
        GetPwd()
    End Sub

    Private Sub chkBoxuChar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxuChar.CheckedChanged
        If chkBoxuChar.CheckState = CheckState.Unchecked Then
            If chkBoxnChar.CheckState = CheckState.Unchecked And chkBoxlChar.CheckState = CheckState.Unchecked And chkBoxoChar.CheckState = CheckState.Unchecked Then
                chkBoxuChar.Checked = True
            End If
        End If
        GetPwd()
    End Sub

    Private Sub chkBoxlChar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxlChar.CheckedChanged
        If chkBoxlChar.CheckState = CheckState.Unchecked Then
            If chkBoxnChar.CheckState = CheckState.Unchecked And chkBoxuChar.CheckState = CheckState.Unchecked And chkBoxoChar.CheckState = CheckState.Unchecked Then
                chkBoxlChar.Checked = True
            End If
        End If
        Call GetPwd()
    End Sub

    Private Sub chkBoxoChar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBoxoChar.CheckedChanged
        If chkBoxoChar.CheckState = CheckState.Unchecked Then
            If chkBoxnChar.CheckState = CheckState.Unchecked And chkBoxuChar.CheckState = CheckState.Unchecked And chkBoxlChar.CheckState = CheckState.Unchecked Then
                chkBoxoChar.Checked = True
            End If
        End If
        Call GetPwd()
    End Sub

    Private Sub txtPwdLen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPwdLen.KeyPress
        '有选中内容
        If txtPwdLen.SelectionLength > 0 Then
            ' Digits are left unhandled, so the box's own typing replaces the selection; other
            ' keys except backspace are dropped.
            If e.KeyChar >= "0" And e.KeyChar <= "9" Then
                Replace(txtPwdLen.Text, txtPwdLen.SelectedText, e.KeyChar.ToString)
            Else
                If e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                End If
            End If

        Else
            '没有选中内容
            If txtPwdLen.Text.Length < txtPwdLen.MaxLength Then
                If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                End If
            Else
                If e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub


    Private Sub txtPwdLen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPwdLen.TextChanged
        Call GetPwd()
    End Sub
    '生成密码
    Private Sub GetPwd()
        ' The pool is rebuilt from the checkboxes on every call, so the output always reflects the
        ' current options.
        Dim allChar As String, myResult As String, i, PwdLen, ranchar As Integer
        allChar = ""
        If chkBoxnChar.CheckState = CheckState.Checked Then
            allChar = allChar & "0123456789"
        End If
        If chkBoxuChar.CheckState = CheckState.Checked Then
            allChar = allChar & "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If
        If chkBoxlChar.CheckState = CheckState.Checked Then
            allChar = allChar & "abcdefghijklmnopqrstuvwxyz"
        End If
        If chkBoxoChar.CheckState = CheckState.Checked Then
            allChar = allChar & "`~!@#$%^&*()-=_+[]{};':,./<>?"""
        End If
        myResult = ""
        ' Val reads leading digits, so empty or non-numeric text gives 0; the loop then runs zero
        ' times and the password box is emptied.
        PwdLen = Val(txtPwdLen.Text)
        Dim rng As New RNGCryptoServiceProvider()
        ' An upper bound of 3 gives four bytes, exactly what ToUInt32 reads.
        Dim buf(3) As Byte
        For i = 1 To PwdLen
            rng.GetBytes(buf)
            ' The four random bytes form an unsigned value that is reduced modulo the pool size,
            ' and 1 is added because Mid$ counts from 1. For example, with digits and uppercase
            ' (36 characters), a value of 100 gives 100 Mod 36 = 28, plus 1 is 29, which is "S".
            ranchar = CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(Len(allChar))) + 1
            myResult = myResult & Mid$(allChar, ranchar, 1)
        Next i
        ' The generator is released once all characters are drawn.
        rng.Dispose()
        txtPwdValue.Text = myResult
    End Sub

    Private Sub VSBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSBar1.Scroll

    End Sub

    Private Sub labExplain1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labExplain1.Click

    End Sub

    Private Sub btnAffix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffix.Click
        ' Copies the current password text to the clipboard.
        Clipboard.SetDataObject(txtPwdValue.Text)
    End Sub
End Class
