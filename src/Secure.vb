Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System
Imports System.Diagnostics

''' <summary>
''' Unlock form: each Button1 click adds one to the number in counttries and logs the Windows
''' session off when it reaches 5, while a matching code in TextBox1 disables both buttons and
''' starts Timer1. Each tick raises the number in txtTime, whose change handler calls saveinfo at 1
''' and, at 5, stops the timer and re-enables the close button.
''' </summary>
Public Class Secure
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Public Sub saveinfo()
        Dim stringvar As String
        stringvar = firstnamebox.Text.ToString + secndnambox.Text.ToString
        Dim WriteKey As RegistryKey
        WriteKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\IE Tracker Pro\\Username", True)
        ' The value is written only when the key has to be created.
        If WriteKey Is Nothing Then
            WriteKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\IE Tracker Pro\\Username")
            WriteKey.SetValue("useris", stringvar)
        End If
        WriteKey.Close()

        MsgBox("Program unlocked. Congratulations" + Chr(13) + "Please restart the progam.")
    End Sub

    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged

        Dim texty As String
        texty = txtTime.Text
        Dim whogivesadam As Integer
        whogivesadam = CInt(texty)
        If whogivesadam = 1 Then
            saveinfo()

        End If
        If whogivesadam = 5 Then
            Timer1.Stop()
            ' Setting the text raises this handler again with 0, which matches neither case.
            txtTime.Text = "0"
            Button2.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim texty As String
        texty = txtTime.Text
        Dim whogivesadam As Integer
        whogivesadam = CInt(texty)
        whogivesadam = whogivesadam + 1
        txtTime.Text = CStr(whogivesadam)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim counting As Integer
        Dim number As Integer
        Dim countingtext As String
        Dim code_rand As String
        countingtext = counttries.Text
        ' The count lives in the text box, so text "4" becomes 5 and triggers the logoff.
        counting = CInt(countingtext) + 1
        counttries.Text = CStr(counting)
        number = counting
        Select Case number

            Case 5
                ' The -l switch logs off the current user, and -t 00 sets no delay.
                System.Diagnostics.Process.Start("shutdown", "-l -t 00")
        End Select

        code_rand = TextBox1.Text
        Select Case code_rand
            Case "UXx$n&Op52RxPt*!5*"

                Button1.Enabled = False
                Button2.Enabled = False
                Timer1.Start()

        End Select
    End Sub

End Class
