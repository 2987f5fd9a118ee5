' Declares the designer-managed half of the main window: a menu strip with File, Edit, Tools and
' Help items, tooltip and help providers, paired numeric up-down and track-bar controls for
' velocity and altitude, and two SandDock dock containers. Alongside them sit private integer
' fields for mouse, window and picture positions, a dock control reference, a splash form and
' print members. The Dispose override releases the designer's components container and then hands
' off to the base form.
Option Explicit On
Imports System.IO.Ports
Imports TD.Utilities
Imports TD.SandDock
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses elsewhere in this partial class attach to each
    ''' control's events, with the designer assigning the instances.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Velocity uses an up-down and a track bar as a pair, as altitude does below, but only
    ''' altitude has its own group box declared here.
    ''' </summary>
    Friend WithEvents udVelocityControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents trbVelocityControl As System.Windows.Forms.TrackBar
    Friend WithEvents grpAltitudeControl As System.Windows.Forms.GroupBox
    Friend WithEvents udAltitudeControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbrAltitudeControl As System.Windows.Forms.TrackBar
    Friend WithEvents DockContainer1 As TD.SandDock.DockContainer
    Friend WithEvents DockContainer3 As TD.SandDock.DockContainer

    ''' <summary>
    ''' These integer fields carry state that the form's handlers can share across separate mouse
    ''' events, and none of them are set in this file.
    ''' </summary>
    Private MouseX As Integer
    Private MouseY As Integer
    'For Title bar drag
    Private MovingWin As Integer

    Private LeftPos As Integer
    Private TopPos As Integer

    Private PicTopPos As Integer
    Private PicX As Integer
    Private PicY As Integer
    Private PicLeftPos As Integer

    Private DockWindowActivated As DockControl
    Private frmSplash As frmSplash

    'for printing feature...
    Private PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents printDocument1 As System.Drawing.Printing.PrintDocument
    Dim WPtext As String
    Dim HoldFilePath As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is False on the finalizer path, so managed components are
            ' released only on explicit disposal, and components stays Nothing if the designer
            ' never created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so that the base form still disposes its handles even if releasing
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
