Option Strict Off
Option Explicit On

Imports System.IO.Ports

Imports SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub nudLevelA_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' CInt rounds half to even, so a box value of 2.5 moves the slider to 2 and 3.5 moves it
        ' to 4. A result outside the slider's range throws here, before the global is written.
        trkLevelA.Value = CInt(CallByName(sender, StringTable.GetText(71628), CallType.Get))
        Globals.LevelA = CDec(CallByName(sender, StringTable.GetText(71642), CallType.Get))

        ' With no open panel, only the slider and the global are updated.
        If CommandView.CommandPanel IsNot Nothing Then
            If CommandView.CommandPanel.Tag = StringTable.GetText(1934) Then
                ' Each copy sits in its own empty Try, so a panel whose layout lacks the named
                ' controls is skipped without stopping the other branches.
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(190))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(4210))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(2032) Then
                Try
                    ' The value text gets one string swapped for another before it is copied. The
                    ' CStr branches copy it unchanged.
                    CommandView.CommandPanel.Controls(StringTable.GetText(4210)).Text = Replace(CType(sender, NumericUpDown).Value.ToString, StringTable.GetText(1804), StringTable.GetText(4684))
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(1980) Then
                Try
                    ' A missing control anywhere in this chain yields Nothing, and the next lookup
                    ' throws into the Catch.
                    CommandView.CommandPanel.Controls(StringTable.GetText(190)).Controls(StringTable.GetText(3802)).Controls(StringTable.GetText(15696)).Text = Replace(CType(sender, NumericUpDown).Value.ToString, StringTable.GetText(1804), StringTable.GetText(4684))
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(71432) Then
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(71466)).Controls(StringTable.GetText(71498))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(24706))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(71524) Then
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(71466)).Controls(StringTable.GetText(71558))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(24706))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
            ' This writes to the same nested field as the branch above, but for a different panel
            ' tag.
            If CommandView.CommandPanel.Tag = StringTable.GetText(71596) Then
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(71466)).Controls(StringTable.GetText(71558))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(24706))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(1994) Then
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(190)).Controls(StringTable.GetText(5780))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(18434))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires only on user moves. Writing the box raises its ValueChanged, which sets the
    ''' slider to the value it already holds, so the two handlers do not loop.
    ''' </summary>
    Private Sub trkLevelA_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        nudLevelA.Value = CDec(CallByName(sender, StringTable.GetText(71628), CallType.Get))
    End Sub

    Private Sub chkLevelBReset_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only checking resets the values. Unchecking leaves them as they are.
        If CBool(CallByName(sender, StringTable.GetText(71656), CallType.Get)) Then
            trkLevelB.Value = 0
            ' This raises the box's ValueChanged only when the value was not already zero, which
            ' also enables pnlLevelB.
            nudLevelB.Value = Decimal.Zero
        End If
    End Sub

    Private Sub nudLevelB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Globals.LevelB = CDec(CallByName(sender, StringTable.GetText(71642), CallType.Get))

        ' pnlLevelB stays enabled only while the value is exactly zero.
        If CallByName(sender, StringTable.GetText(71628), CallType.Get) = 0 Then
            pnlLevelB.Enabled = True
        Else
            pnlLevelB.Enabled = False
        End If
        ' The global and panel state are set before the slider, so a value the slider rejects
        ' leaves them already updated.
        trkLevelB.Value = CInt(CallByName(sender, StringTable.GetText(71628), CallType.Get))

        If CommandView.CommandPanel IsNot Nothing Then
            If CommandView.CommandPanel.Tag = StringTable.GetText(2032) Then
                Try
                    CommandView.CommandPanel.Controls(StringTable.GetText(4234)).Text = Replace(CType(sender, NumericUpDown).Value.ToString, StringTable.GetText(1804), StringTable.GetText(4684))
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(2014) Then
                Try
                    CommandView.CommandPanel.Controls(StringTable.GetText(4234)).Text = Replace(CType(sender, NumericUpDown).Value.ToString, StringTable.GetText(1804), StringTable.GetText(4684))
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(1934) Then
                Try
                    CommandView.CommandPanel.Controls(StringTable.GetText(4234)).Text = Replace(CType(sender, NumericUpDown).Value.ToString, StringTable.GetText(1804), StringTable.GetText(4684))
                Catch
                End Try
            End If
            If CommandView.CommandPanel.Tag = StringTable.GetText(71432) Then
                Try
                    Dim parentControl As Control = CommandView.CommandPanel.Controls(StringTable.GetText(71466)).Controls(StringTable.GetText(71498))
                    If parentControl IsNot Nothing Then
                        Dim targetControl As Control = parentControl.Controls(StringTable.GetText(24748))
                        If targetControl IsNot Nothing Then
                            targetControl.Text = CStr(CType(sender, NumericUpDown).Value)
                        End If
                    End If
                Catch
                End Try
            End If
        End If
    End Sub
End Class
