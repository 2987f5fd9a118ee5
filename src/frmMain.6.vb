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
    ''' Paused output is dropped, not buffered. Colour and font are set on the empty selection first
    ''' so that the appended text takes them.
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

#End Region

End Class
