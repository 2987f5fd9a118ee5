' Part of the sounder tab that picks a depth sentence type from the form options, searches or
' prunes a TreeView of sentence nodes, sets the simulator timer's interval and starts it, and
' frames sentences into a shared UDP output buffer. CheckNodesAge and CheckNodes both walk the
' tree depth first by recursing into each node's children. SendRISENSOR appends to UDP_OutBuf and
' advances UDP_OutPtr, so successive calls queue sentences one after another until the buffer is
' sent elsewhere.
Option Explicit On

Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.IO.IsolatedStorage

Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument
    Private Function Select_Age_Section() As String
        Dim sSection As String
        Dim i As Double
        Dim pr As Decimal
        With myData
            If (.optToWaterline = True) Then
                pr = .udMaxRange
            ElseIf (.optToKeel = True) Then
                pr = 0
            Else
                ' shouldnt happen.
                pr = 0
            End If
        End With
        If frmMain.tmrPing.Enabled Then
            pr = pr * 2
        End If
        ' With optII set, DBT is returned and the checkboxes are ignored.
        If (myData.optII) Then
            sSection = "DBT"
        Else
            If (myData.chkDBT = True) Then
                ' Counts the checked boxes; the last checked one in DBT, DPT, DBK, DBS order sets
                ' sSection.
                i = i + 1
                sSection = "DBT"
            End If

            If (myData.chkDPT = True) Then
                i = i + 1
                sSection = "DPT"
            End If
            If (myData.chkDBK = True) Then
                i = i + 1
                sSection = "DBK"
            End If
            If (myData.chkDBS = True) Then
                i = i + 1
                sSection = "DBS"
            End If
            ' Exactly one checkbox must be checked to pick it; e.g. DPT and DBK both checked gives
            ' i = 2, so DBT is returned, and none checked also gives DBT.
            If i <> 1 Then
                sSection = "DBT"
            End If
        End If
        Return sSection
    End Function


    Private Sub CheckNodesAge(ByVal s() As String, ByVal nodes As TreeNodeCollection)
        ' Recursive function to navigate tree and remove nodes of the given sentence type
        Dim node As TreeNode
        Dim re As String = ""
        ' Copying to an array first lets nodes be removed without disturbing the enumeration; s
        ' needs at least two elements because s(1) is the type matched.
        Dim nodeList(nodes.Count - 1) As TreeNode
        nodes.CopyTo(nodeList, 0)
        For Each node In nodeList
            re = s(1)
            If (node.Name = re) Then
                node.Remove()
            End If
            ' Also removes a node whose text is longer than five characters and whose first
            ' space-separated word equals s(1).
            If node.Text.Length > 5 Then
                Dim sChk() As String = node.Text.Split(" ")
                If sChk.Length > 1 Then
                    If (sChk(0) = re) Then
                        node.Remove()
                    End If
                End If
            End If
            ' Check nodes under this one
            CheckNodesAge(s, node.Nodes())
        Next

    End Sub


    Private bDbsNodeFound As Boolean

    Private Sub CheckNodes(ByVal nodes As TreeNodeCollection)
        Dim node As TreeNode
        Dim strSend As String
        Dim strDebug As String
        Dim sChar As String
        ' Recursive function to navigate tree and find selected nodes
        bDbsNodeFound = False
        For Each node In nodes
            strSend = node.Text
            strDebug = ""
            ' Builds an uppercase copy with tab, CR and LF replaced by visible markers, so only
            ' the first space-separated word decides the match.
            For i As Integer = 0 To strSend.Length - 1
                sChar = strSend.Substring(i, 1).ToUpper()
                If sChar = vbTab Then
                    strDebug = strDebug & "<TAB>"
                ElseIf sChar = vbCr Then
                    strDebug = strDebug & "<CR>"
                ElseIf sChar = vbLf Then
                    strDebug = strDebug & "<LF>"
                Else
                    strDebug = strDebug & sChar
                End If
            Next
            Dim sAge() As String = strDebug.Split(" ")
            If sAge(0) <> "DBS" Then
                CheckNodes(node.Nodes())
                If bDbsNodeFound Then Exit Sub
            Else
                Dim e As Object
                SelectNode(e)
                bDbsNodeFound = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub tmrSend_Enabled(ByVal sender As Object, ByVal e As System.EventArgs)
        If (cmbPrefix.Text = "NMEA") Or (cmbPrefix.Text = "") Then
            ' For NMEA or an empty prefix the entered value is scaled by ten, e.g. "100" gives an
            ' interval of 1000; CInt throws if tbInterval is not numeric.
            frmMain.tmrSimulator.Interval = CInt(10 * CInt(tbInterval.Text))
        Else
            frmMain.tmrSimulator.Interval = CInt(tbInterval.Text)
        End If

        frmMain.tmrSimulator.Start()
    End Sub


    Private Sub udpClient_OnConnected(ByVal ar As System.IAsyncResult)
        ' Handle if we connected (ie do nothing)
    End Sub

    Private Sub showDebug(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
    End Sub

    Private Sub OnResizeBaseSounder(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
    End Sub


    Private Sub SendRISENSOR(ByVal sValue As String)
        If UDP_OutBuf Is Nothing Then
            ReDim UDP_OutBuf(500)
        End If
        ' Grows the buffer once the sentence would run past its end, keeping the bytes already
        ' queued.
        If UDP_OutPtr + sValue.Length + 5 > UBound(UDP_OutBuf) Then
            ReDim Preserve UDP_OutBuf(UDP_OutPtr + sValue.Length + 500)
        End If
        Array.Copy(Buf, 0, UDP_OutBuf, 2, Buf.Length)
        ' Overwrites the first four bytes with "$RI," after Buf was copied in from index 2.
        UDP_OutBuf(0) = 36
        UDP_OutBuf(1) = Asc("R")
        UDP_OutBuf(2) = Asc("I")
        UDP_OutBuf(3) = Asc(","c)
        Dim i As Integer
        Dim strChkSum As String
        Dim iStart As Integer
        Dim iEnd As Integer

        strChkSum = ChkSum(sValue)
        ' The two hex pairs of ChkSum's result are swapped and turned into characters, e.g. "3441"
        ' gives iStart 0x41 and iEnd 0x34, so strChkSum becomes "A4".
        iStart = Val("&h" + strChkSum.Substring(2, 2))
        iEnd = Val("&h" + strChkSum.Substring(0, 2))

        strChkSum = Chr(iStart) + Chr(iEnd)

        ' Text starts at UDP_OutPtr + 1; after the loop i is length + 1, so '*' follows the last
        ' character.
        For i = 1 To sValue.Length
            UDP_OutBuf(UDP_OutPtr + i) = Asc(sValue.Substring(i - 1, 1))
        Next
        UDP_OutBuf(UDP_OutPtr + i) = 42
        UDP_OutBuf(UDP_OutPtr + i + 1) = Asc(strChkSum.Substring(0, 1))
        UDP_OutBuf(UDP_OutPtr + i + 2) = Asc(strChkSum.Substring(1, 1))
        UDP_OutBuf(UDP_OutPtr + i + 3) = 13
        UDP_OutBuf(UDP_OutPtr + i + 4) = 10
        ' Advances by length + 6; e.g. UDP_OutPtr 4 and "ABC" fill indexes 5 to 12 and leave the
        ' pointer at 13.
        UDP_OutPtr = UDP_OutPtr + i + 5
    End Sub

    ''' <summary>
    ''' Holds the IAsyncResult passed to its constructor in the public field ar.
    ''' </summary>
    Public Class BConTcpDisconnect
        Public ar As IAsyncResult

        Public Sub New(ByVal mysock As System.IAsyncResult)
            ar = mysock
        End Sub
    End Class
End Class
