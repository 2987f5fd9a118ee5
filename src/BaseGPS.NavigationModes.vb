' Keeps the tab's input controls in step with the selected mode radio buttons and computes an
' offset distance for navigation. Each CheckedChanged handler enables or disables control groups
' from the current radio states. On load, the readouts are blanked in auto mode; otherwise
' RestoreDefaults is called. GetDistance combines two CourseAndDistance results through
' CourseDifference.
Imports TD.SandDock

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub UpdateNavigationControls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNavigate.CheckedChanged

        ' Both handlers repeat this check, so gbSentences follows rbAuto whichever radio raised
        ' the event.
        If Me.rbAuto.Checked Then
            Me.gbSentences.Enabled = False
        Else
            Me.gbSentences.Enabled = True
        End If

        If Me.rbNavigate.Checked Then
            Me.DegreesInputBox1.Enabled = True
            Me.DegreesInputBox2.Enabled = True
            Me.chkTrackBack.Enabled = True
            Me.chkLoop.Enabled = True
            ' Navigate mode starts with a zero cross-track entry and a steer value copied from the
            ' current course text; leaving the mode blanks both.
            Me.tbXTE.Text = CStr(0)
            Me.tbSteer.Text = Me.tbCourse.Text
        Else
            Me.DegreesInputBox1.Enabled = False
            Me.DegreesInputBox2.Enabled = False
            Me.chkTrackBack.Enabled = False
            Me.chkLoop.Enabled = False
            Me.tbXTE.Text = ""
            Me.tbSteer.Text = ""
        End If

    End Sub

    Private Sub UpdateModeControls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNormal.CheckedChanged, rbAuto.CheckedChanged

        If Me.rbAuto.Checked Then
            Me.gbSentences.Enabled = False
        Else
            Me.gbSentences.Enabled = True
        End If

        If Me.rbNormal.Checked Then
            Me.Frame3.Enabled = False
        Else
            Me.Frame3.Enabled = True
        End If

    End Sub

    Private Sub BaseGPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set defaults
        If Me.rbAuto.Checked Then
            Me.tbCourse.Text = ""
            Me.tbBearing.Text = ""
            Me.tbXTE.Text = ""
            Me.tbSteer.Text = ""
            Me.tbDist.Text = ""
            My.Forms.frmMain.ssStatus.Text = ""
        Else
            RestoreDefaults()
        End If
    End Sub


    ''' <summary>
    ''' Multiplies the sine of the angle between the x1-to-x2 and x3-to-x2 courses by the x3-to-x2
    ''' distance; for example, a 30 degree difference and a distance of 10 give 0.5 * 10 = 5.
    ''' </summary>
    Private Function GetDistance(ByVal x1 As CourseAndDistance.DecPos, ByVal x2 As CourseAndDistance.DecPos, ByVal x3 As CourseAndDistance.DecPos) As Double
        Dim d As Double
        Dim a As Double
        Dim b As CourseAndDistance
        Dim c As CourseAndDistance

        b = New CourseAndDistance(x1, x2)
        c = New CourseAndDistance(x3, x2)

        ' CourseDifference's result is in degrees; multiplying by PI/180 converts it to radians for
        ' Math.Sin.
        a = CDbl(CourseDifference(c.course, b.course)) * Math.PI / 180
        d = Math.Sin(a) * CDbl(c.Distance)

        Return d
    End Function
End Class
