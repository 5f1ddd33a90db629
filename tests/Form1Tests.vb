Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports Windows_8_Aero_Lite_Tweaker
Imports Xunit

''' <summary>
''' Checks Form1 in three ways: it starts the built assembly under mono and expects it still to be
''' running after five seconds, it clicks Button1 while a timer answers the message box the click
''' opens, and it raises each link label's click through reflection. The button check works because
''' PerformClick stays blocked in the modal box until the timer sets that box's DialogResult.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        Dim exe As String = GetType(Form1).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns False when the five seconds pass with the process still
                ' alive.
                Assert.False(program.WaitForExit(5000), "the program ended at once")
            Finally
                ' Kill runs only on a live process, so a program that already ended is left alone.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    ' Clicks Button1 and answers the MsgBox it opens with the given answer.
    Private Shared Function ButtonEnabledAfterAnswer(answer As DialogResult) As Boolean
        Using form As New Form1()
            form.Show()
            Dim button As Button = CType(form.Controls.Find("Button1", True)(0), Button)
            Using answerer As New Timer() With {.Interval = 200}
                AddHandler answerer.Tick,
                    Sub()
                        ' Any open form other than the one under test is taken to be the message
                        ' box.
                        Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                        If box IsNot Nothing Then
                            answerer.Stop()
                            box.DialogResult = answer
                        End If
                    End Sub
                answerer.Start()
                button.PerformClick()
            End Using
            Return button.Enabled
        End Using
    End Function

    <Fact>
    Public Sub EnableButtonAsksFirstAndOnlyYesDisablesIt()
        Assert.True(ButtonEnabledAfterAnswer(DialogResult.No))
        Assert.False(ButtonEnabledAfterAnswer(DialogResult.Yes))
    End Sub

    <Fact>
    Public Sub LinksHandTheirAddressToProcessStart()
        Using form As New Form1()
            ' OnLinkClicked is not public, so it is reached through reflection to fire LinkClicked
            ' without a real mouse click.
            Dim raise As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
            For Each name As String In {"LinkLabel1", "LinkLabel2"}
                Dim link As LinkLabel = CType(form.Controls.Find(name, True)(0), LinkLabel)
                Dim thrown As TargetInvocationException = Assert.Throws(Of TargetInvocationException)(
                    Sub() raise.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
                ' Invoke wraps the handler's exception, so the inner Win32Exception shows that the
                ' handler reached Process.Start.
                Assert.Equal(2, Assert.IsType(Of Win32Exception)(thrown.InnerException).NativeErrorCode)
            Next
        End Using
    End Sub

End Class
