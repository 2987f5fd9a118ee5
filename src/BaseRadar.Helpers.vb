' Shared wrappers that take loosely typed Object arguments, cast each with DirectCast to the
' concrete type, and forward to the docking library, Visual Basic string functions, a talker
' module or a settings row. A wrong argument type throws InvalidCastException.
Imports GalriRo.CustomExceptions
Imports TD.SandDock
Imports GalriRo.NmeaMessages
Imports dlg = System.Windows.Forms.MessageBox
Imports System.Windows.Forms

Partial Public Class BaseRadar
    Inherits UserTabbedDocument

    Friend Shared Sub OpenDockDocument(ByVal dockControl As Object, ByVal openMethod As WindowOpenMethod)
        DirectCast(dockControl, DockControl).OpenDocument(openMethod)
    End Sub

    Friend Shared Function CloseDockControl(ByVal dockControl As Object) As Boolean
        Return DirectCast(dockControl, DockControl).Close()
    End Function

    ''' <summary>
    ''' Start is 1-based: MidText("ABCDEF", 2, 3) gives "BCD", and a length past the end returns
    ''' only what remains.
    ''' </summary>
    Friend Shared Function MidText(ByVal text As Object, ByVal start As Integer, ByVal length As Integer) As Object
        Return Mid(DirectCast(text, String), start, length)
    End Function

    Friend Shared Function ConcatStrings(ByVal parts As Object) As Object
        ' Parts must be a String array; Nothing elements concatenate as empty text.
        Return String.Concat(DirectCast(parts, String()))
    End Function

    Friend Shared Function FormatValue(ByVal value As Object, ByVal formatText As Object) As Object
        Return Format(value, DirectCast(formatText, String))
    End Function

    Friend Shared Function ReplaceText(ByVal text As Object, ByVal find As Object, ByVal replacement As Object, ByVal start As Integer, ByVal count As Integer, ByVal compare As CompareMethod) As Object
        ' The result starts at start, dropping earlier characters; count -1 replaces every match,
        ' so ReplaceText("a-b-c", "-", "+", 1, 1, …) gives "a+b-c".
        Return Replace(DirectCast(text, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
    End Function

    Friend Shared Sub CallRuntimeHelper(ByVal target As Object, ByVal index As Integer, ByVal value As Object, ByVal flag As Boolean)
        ' All four arguments are passed through unchanged.
        eU3mJmDIOjkJ7KSDjm.NmeaTalkerModule.SendSentence(target, index, value, flag)
    End Sub

    Friend Shared Function GetKilometersSetting(ByVal settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).rbKilometers
    End Function

End Class
