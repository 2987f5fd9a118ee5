<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' On the finalizer path (disposing False) the components are left alone, and components
        ' may be Nothing when the designer added nothing to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed in every case, so the docking host can release this page.
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the other controls, this timer is created when the field is initialized, so it
    ''' already exists before InitializeComponent runs.
    ''' </summary>
    Friend WithEvents timerCustom As System.Windows.Forms.Timer = New System.Windows.Forms.Timer()

#Region "Поля уровня класса"

    Dim SelectedSentenceNumber As Integer
    Dim IsDataSent As Boolean

    ''' <summary>
    ''' Until first assigned this holds Date.MinValue, so any elapsed-time check against it gives a
    ''' very large span.
    ''' </summary>
    Dim LastTimeSent As Date
    Public Timer_Interval As Long
    Dim SentenceCounter As Integer

#End Region

End Class
