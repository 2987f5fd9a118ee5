' Appends coloured, fixed-font text to the trace rich text box unless the Freeze menu item is
' checked. A block compiled only when its conditional symbol is defined keeps the send interval in
' step across the up-down control, the track bar, SharedSettings and the interval text box on the
' selected sentence tab.
Option Explicit On

Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System
Imports System.IO.Ports
Imports System.Runtime.InteropServices.Marshal
Imports System.Net.Sockets


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Window"

#Region "Output-Window"
    ''' <summary>
    ''' Each call sets colour and a new 9-point Courier New font on the current selection before
    ''' appending, so only the appended text takes that style. ScrollToCaret keeps the newest text
    ''' in view. While frozen, text is dropped, not buffered.
    ''' </summary>
    Public Sub WriteToTrace(ByVal sentence As String, ByVal color As Color)
        Dim fon As Font
        If Not FreezeToolStripMenuItem.Checked Then
            fon = New Font("Courier new", 9, FontStyle.Regular)
            rtbTrace.SelectionColor = color
            rtbTrace.SelectionFont = fon
            rtbTrace.AppendText(sentence)
            rtbTrace.ScrollToCaret()
        End If

    End Sub

    Private Sub OutputTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
#End Region

#If OTHER_VERSION Then
#End Region
#Region "Send-Window"
    Private Sub SedTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim u As Control
        Dim w As Control
        ' sender is read late-bound, so it must expose a numeric Value. CInt rounds to even, so
        ' 2.5 becomes 2 on the track bar.
        Me.IntervalTrackBar.Value = CInt(sender.Value)
        SharedSettings.SendInterval = CDec(sender.Value)
        If Me.SentenceTabControl.SelectedTab IsNot Nothing Then
            If Me.SentenceTabControl.SelectedTab.Name = "HeartBeat" Then
                Try
                    Dim t As Control = Me.SentenceTabControl.SelectedTab.Controls("HeartBeatInterval")
                    If t IsNot Nothing Then
                        u = t.Controls("ValueTextBox")
                        If u IsNot Nothing Then
                            u.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            If Me.SentenceTabControl.SelectedTab.Name = "FreegateRoute" Then
                Try
                    ' If FreegateRoutePanel is absent, the chained lookup throws and the Catch
                    ' skips this tab.
                    Dim v As Control = Me.SentenceTabControl.SelectedTab.Controls("FreegateRoutePanel").Controls("FreegateRouteInterval")
                    If v IsNot Nothing Then
                        w = v.Controls("ValueTextBox")
                        If w IsNot Nothing Then
                            If w.Enabled Then
                                w.Text = CStr(CType(sender, NumericUpDown).Value)
                            Else
                                ' A disabled text box reverses the flow: Val parses its text, and
                                ' non-numeric text gives 0.
                                Me.HeartBeatInterval.Value = CDec(Val(w.Text))
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            End If
            If Me.SentenceTabControl.SelectedTab.Name = "Send" Then
                Try
                    Dim x As Control = Me.SentenceTabControl.SelectedTab.Controls("SendTextbox")
                    ' Commas become dots, so a comma-decimal culture's 1,5 is written as "1.5".
                    x.Text = Replace(CType(sender, NumericUpDown).Value.ToString(), ",", ".", 1, -1, CompareMethod.Binary)
                Catch ex As Exception
                End Try
            End If
        End If

    End Sub

    Private Sub UpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copies the sender's value, read late-bound, into IntervalNumericUpDown.
        Me.IntervalNumericUpDown.Value = CDec(sender.Value)

    End Sub

#End If
#End Region

End Class
