' A form whose link labels open web addresses and whose button and checkbox launch local Windows
' programs. Every launch goes through Process.Start, which the import lets the code call as plain
' Start.
Imports System.Diagnostics.Process

Public Class Form1

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Start("http://developer-blog.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Start("http://www.partner-site.example/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Start("http://theme-artist.example/")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only Yes launches the tool; No leaves the button enabled.
        Select Case MsgBox("Did you read the instructions of disabling it? If not, read that first! That is important. Continue?", vbYesNo)
            Case MsgBoxResult.Yes
                ' Because errors resume at the next line, the button is disabled even when the
                ' program fails to launch.
                On Error Resume Next
                Start("C:\Windows\System32\WindowsAnytimeUpgradeResults.exe")
                Button1.Enabled = False
        End Select
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        ' Both install locations are tried in turn. A missing path's error is skipped, so
        ' whichever copy exists gets started, and both start if both exist.
        Start("C:\Program Files (x86)\Common Files\Microsoft Shared\Microsoft.Windows.Simulator.exe")
        Start("C:\Program Files\Common Files\Microsoft Shared\Microsoft.Windows.Simulator.exe")
    End Sub

End Class
