Imports System.Text

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Runs on each tick of animateLogTimer. Every block below is guarded by its own switch,
    ''' builds one sentence from the current screen values and hands it to f4c1NVQ97HuFbEtEdq7
    ''' with the same target and final flag. The blocks do not depend on one another, except for
    ''' the shared latitude, longitude, mode and decimals values worked out first.
    ''' </summary>
    Private Sub animateLogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim mode As String
        Dim latitude As String
        Dim longitude As String
        Dim value As Double
        Dim decimals As Integer
        Dim index As Integer
        Dim sentence As String
        Dim timeText As String
        Dim timeText2 As String
        Dim wholePart As Integer
        Dim fraction As Integer
        Dim timeText3 As String
        Dim count As Integer
        Dim builder As StringBuilder
        Dim checkState As Integer
        Dim checkState2 As Integer
        Dim fields As String()
        Dim selection As String
        Dim selection2 As String
        Dim selection3 As String
        Dim selection4 As String

        mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(9966)
        ' An empty setting falls back to 5 decimals. The minutes text below is cut to decimals
        ' + 3 characters, so the default takes 8.
        If VgbbZn6B5L1xxEM76S7(lNnsggQVAAoKMDYqkKR(WRKZMSFIhi), String.Empty, False) <> 0 Then
            decimals = CInt(C6wiRXQPLjNqQlkAo1y(FmfWXI6HsytrXPqA5BP(lNnsggQVAAoKMDYqkKR(WRKZMSFIhi))))
        Else
            decimals = 5
        End If

        ' Latitude and longitude each begin with the same constant that the later blocks place
        ' between fields. That is why those blocks set them side by side with nothing in
        ' between.
        fields = New String(4) {}
        fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(1) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(ueOgllUvGd6kZKXUe6I(Me)), 1, 2)
        fields(2) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(ueOgllUvGd6kZKXUe6I(Me)), 5, decimals + 3)
        fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(4) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(ueOgllUvGd6kZKXUe6I(Me)), 15, 1)
        latitude = AFhd2vQBoctorBsPrsE(fields)

        fields = New String(4) {}
        fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        ' The longitude reads begin one position later than the latitude reads, and the
        ' leading part takes 3 characters instead of 2. The longitude text is therefore
        ' expected to be one character wider at each fixed offset.
        fields(1) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(dvHZwFUsMgHLf6ayVon(Me)), 1, 3)
        fields(2) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(dvHZwFUsMgHLf6ayVon(Me)), 6, decimals + 3)
        fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
        fields(4) = NrVdAjQCBtSQa7tddy3(T1MYGF67g56SZo2V6LW(dvHZwFUsMgHLf6ayVon(Me)), 16, 1)
        longitude = AFhd2vQBoctorBsPrsE(fields)

        ' These are checked in this order, so the last option that is true decides mode. If
        ' none is true, the starting value stays.
        If UrIdJr60FPTVhJ6AYT8(wVSHuaCJWC9slHTpvcl(Me)) Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1586)
        End If
        If UrIdJr60FPTVhJ6AYT8(RXZyG9CfeEEu7ccuZXo(Me)) Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(9966)
        End If
        If UrIdJr60FPTVhJ6AYT8(AcxI8WCnaL0qEqxyP76(Me)) Then
            mode = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1666)
        End If

        If TobiSvZSYWtG3x4D7gW(OcG4rOCR98NayqER8sp(Me)) Then
            fields = New String(4) {}
            fields(0) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(11872)
            fields(1) = latitude
            fields(2) = longitude
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            ' The same value and the same format 13006 appear in several sentences. Keep them
            ' matched if one is changed.
            fields(4) = UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(caLYu2LJCmLm109PqKD(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006))
            sentence = AFhd2vQBoctorBsPrsE(fields)
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), NrVdAjQCBtSQa7tddy3(mDTas4gyBcyPBuDVVHR().Millisecond.ToString(), 1, 2))
            ' When this flag is set, each sentence uses its own selection. Otherwise every
            ' sentence takes the common oDuUXWC8cYDnSVhjmEJ value. The test passes when the
            ' comparison returns 0 for either of the two constants, and the same pattern
            ' repeats in the blocks below.
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                selection = Cx5DNvgqKuPIupb0bfD(PbUmfICM5268xfipOXP(Me))
                If VgbbZn6B5L1xxEM76S7(selection, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse VgbbZn6B5L1xxEM76S7(selection, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13022), Cx5DNvgqKuPIupb0bfD(PbUmfICM5268xfipOXP(Me)))
                Else
                    sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13032), Cx5DNvgqKuPIupb0bfD(PbUmfICM5268xfipOXP(Me)))
                End If
            Else
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Cx5DNvgqKuPIupb0bfD(oDuUXWC8cYDnSVhjmEJ(Me)))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(gvn0APCcVnyReWHLqTc(Me)) Then
            ' The value is read again here rather than shared. Each sentence gets its own
            ' reading, taken when its block runs.
            timeText = UBtBuXQHREFLHMw1VIA(mDTas4gyBcyPBuDVVHR(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = qe3H8HQ59mTw0LwXkFr(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13052), UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(caLYu2LJCmLm109PqKD(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                selection2 = Cx5DNvgqKuPIupb0bfD(hWNPW6COg3tqq0X5Iyn(Me))
                If VgbbZn6B5L1xxEM76S7(selection2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse VgbbZn6B5L1xxEM76S7(selection2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728))
                Else
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4800))
                End If
            Else
                sentence = rsCO8UQ6ihDSRJNj3jk(sentence, Cx5DNvgqKuPIupb0bfD(oDuUXWC8cYDnSVhjmEJ(Me)))
            End If
            sentence = qe3H8HQ59mTw0LwXkFr(sentence, latitude, longitude, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            value = F0ZARJQb3NkIFa62p6d(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me)))
            ' When this flag is set, the entered speed is divided by 1.852 before formatting,
            ' so 18.52 becomes 10. Otherwise it is written as entered, with a different
            ' format. This block uses P6p6HJQqlXGAvA0xEDh, not the flag used by the later
            ' speed pair.
            If DcZgJFIbsO3pjcxMrum(P6p6HJQqlXGAvA0xEDh(WRKZMSFIhi)) Then
                value /= 1.852
                ' Every formatted number passes through the same substitution of one constant
                ' for another. Keep it on any new numeric field so that all fields share one
                ' form.
                sentence = rsCO8UQ6ihDSRJNj3jk(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            Else
                sentence = rsCO8UQ6ihDSRJNj3jk(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13088)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            End If
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(FmfWXI6HsytrXPqA5BP(FYmMiT6lqQ03861yt3R(r4wOB2LD8Jd0dZ0Jx23(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            fields = New String(5) {}
            fields(0) = sentence
            fields(1) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(2) = UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(N3ZOh4LmnLjhsn6nedb(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13118))
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(FmfWXI6HsytrXPqA5BP(FYmMiT6lqQ03861yt3R(OxP2GGLeKJHgXUeGShP(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(5) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = AFhd2vQBoctorBsPrsE(fields)
            ' The KjcxK3L4Naj6w4HOr0K value is appended directly, with no separator added
            ' before it here.
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, weXNJyZXUFfEHg33HTl(KjcxK3L4Naj6w4HOr0K(Me)))
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                ' The per-sentence selection is added only when the flag is set. Otherwise the
                ' sentence ends with the appended value.
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Cx5DNvgqKuPIupb0bfD(hWNPW6COg3tqq0X5Iyn(Me)))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(RHE3PCC1E5xFd8WSu6v(Me)) Then
            sentence = sL7IDfIWu7JvIB0CgIW(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13134), cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(FmfWXI6HsytrXPqA5BP(FYmMiT6lqQ03861yt3R(r4wOB2LD8Jd0dZ0Jx23(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13152))
            value = FmfWXI6HsytrXPqA5BP(cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(OxP2GGLeKJHgXUeGShP(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary))
            ' The sign comes from the same KjcxK3L4Naj6w4HOr0K value that the previous block
            ' appends to its sentence. Both sentences therefore change together when that
            ' control changes.
            If VgbbZn6B5L1xxEM76S7(JiMo8gQs8bArYjWJeBL(weXNJyZXUFfEHg33HTl(KjcxK3L4Naj6w4HOr0K(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(7116), False) = 0 Then
                value *= -1
            End If
            ' The signed value is added to the same heading that was written just before it,
            ' so the second figure is that heading shifted by the signed amount.
            value += FmfWXI6HsytrXPqA5BP(FYmMiT6lqQ03861yt3R(r4wOB2LD8Jd0dZ0Jx23(Me)))
            ' Only one wrap is made on each side, so the result stays in range only if the sum
            ' is within one turn. 350 + 20 = 370 becomes 10, and 10 − 20 = −10 becomes 350. A
            ' sum of exactly 360 is kept as 360.
            If value > 360 Then
                value -= 360
            End If
            If value < 0 Then
                value += 360
            End If
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162))
            ' In both branches the first speed field gets the value divided by 1.852 and the
            ' second gets the value multiplied by 1.852. The flag only says which of the two
            ' units the entered speed is already in. 1.852 is the number of kilometres in a
            ' nautical mile, so 10 knots pairs with 18.52 km/h.
            If DcZgJFIbsO3pjcxMrum(nFvSuSQwlaBPn1a4DXE(WRKZMSFIhi)) Then
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(F0ZARJQb3NkIFa62p6d(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13088)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                value = F0ZARJQb3NkIFa62p6d(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me))) * 1.852
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13182))
            Else
                value = F0ZARJQb3NkIFa62p6d(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me))) / 1.852
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(value, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13104)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13172))
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(F0ZARJQb3NkIFa62p6d(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13070)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13182))
            End If
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Cx5DNvgqKuPIupb0bfD(ceeqqMCdJTqXYQwnu7s(Me)))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(oqcF8BCotwI9P9tYSRA(Me)) Then
            timeText2 = UBtBuXQHREFLHMw1VIA(mDTas4gyBcyPBuDVVHR(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = qe3H8HQ59mTw0LwXkFr(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13190), UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(caLYu2LJCmLm109PqKD(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText2, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(N3ZOh4LmnLjhsn6nedb(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13208)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            wholePart = Q7c15lQ3LxMCwIO0itj(T0LOxwQEJa2HsV7dEUe(Q055396N9MQAHFfPCt0(g8Gp09UBoUwA3kybp3F(Me))))
            ' Only the first decimal digit of the remainder survives the multiply by 10. Its
            ' sign is dropped next, because the whole part already carries it. Multiplying by
            ' 6 turns tenths into sixtieths, so 5.5 gives 5 and 30.
            fraction = Q7c15lQ3LxMCwIO0itj(PWTvgeQSafJ8VJqfDoo(mWYq9MgbBO7V5pmJ4Wh(Q055396N9MQAHFfPCt0(g8Gp09UBoUwA3kybp3F(Me)), New Decimal(wholePart)), New Decimal(10L)))
            If fraction < 0 Then
                fraction = fraction * -1
            End If
            fraction = fraction * 6
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, wholePart.ToString(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, fraction.ToString())
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(x6qm17CuqZV2yNSCKHG(Me)) Then
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                ' This overrides the mode chosen above, and only for this sentence. No later
                ' block reads mode.
                mode = Cx5DNvgqKuPIupb0bfD(AacdPMCSwdyXkciO9LC(Me))
            End If
            timeText3 = UBtBuXQHREFLHMw1VIA(mDTas4gyBcyPBuDVVHR(), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13042))
            sentence = sL7IDfIWu7JvIB0CgIW(EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13232), UBtBuXQHREFLHMw1VIA(eYWPA56qRgWKHvRKcM6(caLYu2LJCmLm109PqKD(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13006)), timeText3)
            fields = New String(4) {}
            fields(0) = sentence
            fields(1) = latitude
            fields(2) = longitude
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = mode
            sentence = AFhd2vQBoctorBsPrsE(fields)
            fields = New String(9) {}
            fields(0) = sentence
            fields(1) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(2) = UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(K7eQ16UpS1WgD4t4gqi(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13250))
            fields(3) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(4) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(BQlnhmUcVkKZaedbHB2(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13258)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(5) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(6) = QY7hInQv5dI1R4htRvK(FYmMiT6lqQ03861yt3R(NGBVV4LtVymLWnFh6Nh(Me)))
            fields(7) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162)
            fields(8) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(rD8594UorxqVtRIeFIi(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13270)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(9) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13162)
            sentence = AFhd2vQBoctorBsPrsE(fields)
            ' RXZyG9CfeEEu7ccuZXo is the same option that sets mode at the top. Here it also
            ' decides whether two values from WRKZMSFIhi, or only the single constant, end the
            ' sentence.
            If UrIdJr60FPTVhJ6AYT8(RXZyG9CfeEEu7ccuZXo(Me)) Then
                sentence = qe3H8HQ59mTw0LwXkFr(sentence, A5j6B2QNSCidQEpkxT6(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), TMfTxOQ2OaA3fZp0dNK(WRKZMSFIhi))
            Else
                sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(nbDPlvCpqd9M32S4OA9(Me)) Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13284)
            count = 0
            builder = New StringBuilder()
            ' This comparison decides which of the two lists supplies the entries. Both
            ' branches follow the same counting and stopping rules, so a change to one must be
            ' made to the other.
            If VgbbZn6B5L1xxEM76S7(e4f1w1QzTkOOpMaQXqN(CJ1q8tQWnH2nT03Buhe(aC0e1bUG6AADAu9OQfn(Me))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1934), False) <> 0 Then
                count = 0
                Ay7gtJHX3haObklplDe(builder, 0)
                For index = 0 To iTXwHvH4QsvAAIEw5wL(qGMBRxCKS7eGnSDVo9E(venm5MCYkXw91jCNgig(Me))) - 1
                    checkState2 = jqN6UXHK8hFtejFjTWZ(venm5MCYkXw91jCNgig(Me), index)
                    ' Only entries whose state is 1 are written. Entries in any other state
                    ' are skipped and do not count toward the limit.
                    If checkState2 = 1 Then
                        VCNrUagEPgs3yFUEvcd(builder, pPKccaHe4hpHmEK82rx(qGMBRxCKS7eGnSDVo9E(venm5MCYkXw91jCNgig(Me)), index).ToString())
                        VCNrUagEPgs3yFUEvcd(builder, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                        count = count + 1
                        ' The loop stops once count exceeds the K7eQ16UpS1WgD4t4gqi value
                        ' minus one, so at most that many checked entries are listed. With a
                        ' value of 4, the fourth checked entry is the last. A value of 0 or
                        ' less still lets the first checked entry through before the stop.
                        If yVuqSo68YWO73RK0MTk(New Decimal(count), mWYq9MgbBO7V5pmJ4Wh(Q055396N9MQAHFfPCt0(K7eQ16UpS1WgD4t4gqi(Me)), Decimal.One)) > 0 Then
                            Exit For
                        End If
                    End If
                Next
            Else
                count = 0
                Ay7gtJHX3haObklplDe(builder, 0)
                For index = 0 To iTXwHvH4QsvAAIEw5wL(qGMBRxCKS7eGnSDVo9E(DVGgvKL5Caj0DCSJQ2V(Me))) - 1
                    checkState = jqN6UXHK8hFtejFjTWZ(DVGgvKL5Caj0DCSJQ2V(Me), index)
                    If checkState = 1 Then
                        VCNrUagEPgs3yFUEvcd(builder, pPKccaHe4hpHmEK82rx(qGMBRxCKS7eGnSDVo9E(DVGgvKL5Caj0DCSJQ2V(Me)), index).ToString())
                        VCNrUagEPgs3yFUEvcd(builder, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
                        count = count + 1
                        If yVuqSo68YWO73RK0MTk(New Decimal(count), mWYq9MgbBO7V5pmJ4Wh(Q055396N9MQAHFfPCt0(K7eQ16UpS1WgD4t4gqi(Me)), Decimal.One)) > 0 Then
                            Exit For
                        End If
                    End If
                Next
            End If
            ' The builder already ends with a separator after each entry, so the padding below
            ' only adds the empty slots.
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, u1G7img2TLhSpmvshoO(builder))
            ' This runs 12 − count times, so the list always ends up with twelve slots. Four
            ' listed entries leave eight empty ones. When count is already 12 or more, nothing
            ' is added.
            For index = count To 11
                sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            Next
            fields = New String(5) {}
            fields(0) = sentence
            fields(1) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(sxW8tiURYHqJE1yD4BJ(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(BQlnhmUcVkKZaedbHB2(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(5) = cgSPSFQ4VJEeyMY81Yv(UBtBuXQHREFLHMw1VIA(Q055396N9MQAHFfPCt0(Jiy9CNU18clErB8PHEo(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(12452)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)
            sentence = AFhd2vQBoctorBsPrsE(fields)
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If TobiSvZSYWtG3x4D7gW(W0rrEeCjWnCcu3NMmtN(Me)) Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13310)
            ' Each value from WRKZMSFIhi is followed by the separator. The last one is
            ' appended without a separator, so it ends the sentence.
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, G5bdxfHTEQBhhRgwK8k(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, CIyEElHmCaP7lK0oOCV(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, OrbxxvHr8bKy63wj6jV(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, xviM3AHYBShOP2fdpxq(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, gd82JTHJnBeXksPbjU8(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, iGiQNEHfDuA20OOww3d(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, a5NLcZHnFEKpTkMHEtx(WRKZMSFIhi), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, MrdpQWHaJ0YpG4nFovA(WRKZMSFIhi))
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        ' Both of the last two blocks need GEIKNxLwZFbX8124HBB to be true as well as their own
        ' switch.
        If UrIdJr60FPTVhJ6AYT8(GEIKNxLwZFbX8124HBB(Me)) AndAlso TobiSvZSYWtG3x4D7gW(irJKpLC3NIbT07cUR7X(Me)) Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13328)
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                selection3 = Cx5DNvgqKuPIupb0bfD(IT9B9eCiww4Ve0wiYVg(Me))
                If VgbbZn6B5L1xxEM76S7(selection3, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse VgbbZn6B5L1xxEM76S7(selection3, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
                Else
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13354))
                End If
            Else
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, Cx5DNvgqKuPIupb0bfD(oDuUXWC8cYDnSVhjmEJ(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(ToS7AqLONKMIdOW8Nnp(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' The text of gWkKF4LddQ91J67xxmx must equal the constant exactly for the first
            ' choice. Any other text, including empty, picks the second.
            sentence = AAi8Vy6aLbsHcklGf3E(mgCubwHkdKML8Ze5wGp(mgCubwHkdKML8Ze5wGp(sentence, J4JdCqHtTY6npU6TPCE(VgbbZn6B5L1xxEM76S7(FYmMiT6lqQ03861yt3R(gWkKF4LddQ91J67xxmx(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13362), False) = 0, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4734), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4776))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)))
            ' The entry before qYlZ0YB6c5 is read first and its fg21xHy1CF goes in ahead of
            ' the later one. The second read replaces kXbZFIhQsI, so the fields after it come
            ' from the entry at qYlZ0YB6c5.
            kXbZFIhQsI = yr2MHjQInd6OTBRaOqd(Me, AAi8Vy6aLbsHcklGf3E(QiQgcIQXwGBX04tNQTm(oBkZA4m0We, qYlZ0YB6c5 - 1)))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, kXbZFIhQsI.fg21xHy1CF, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            kXbZFIhQsI = yr2MHjQInd6OTBRaOqd(Me, AAi8Vy6aLbsHcklGf3E(QiQgcIQXwGBX04tNQTm(oBkZA4m0We, qYlZ0YB6c5)))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, kXbZFIhQsI.fg21xHy1CF, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            fields = New String(4) {}
            fields(0) = sentence
            fields(1) = NrVdAjQCBtSQa7tddy3(kXbZFIhQsI.SlT1ZCInNC, 1, 8)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = kXbZFIhQsI.QBS11X1JsR
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = AFhd2vQBoctorBsPrsE(fields)
            fields = New String(4) {}
            fields(0) = sentence
            fields(1) = NrVdAjQCBtSQa7tddy3(kXbZFIhQsI.DcL1nL9f3q, 1, 9)
            fields(2) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            fields(3) = kXbZFIhQsI.uVG1DFB9qW
            fields(4) = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)
            sentence = AFhd2vQBoctorBsPrsE(fields)
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(dCYTtULMJg6tyEdWmHP(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, FYmMiT6lqQ03861yt3R(fcAuvHLGICcHivymOIl(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(knt4cZLkQd4U3coqvsB(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            ' Values below 0.5 pick the first constant. Exactly 0.5 and anything above picks
            ' the second.
            sentence = AAi8Vy6aLbsHcklGf3E(mgCubwHkdKML8Ze5wGp(sentence, J4JdCqHtTY6npU6TPCE(FmfWXI6HsytrXPqA5BP(cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(dCYTtULMJg6tyEdWmHP(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary)) < 0.5, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4800))))
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Cx5DNvgqKuPIupb0bfD(IT9B9eCiww4Ve0wiYVg(Me)))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If

        If UrIdJr60FPTVhJ6AYT8(GEIKNxLwZFbX8124HBB(Me)) AndAlso TobiSvZSYWtG3x4D7gW(ranmKvC0iWNWDRuwZV5(Me)) Then
            sentence = EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13372)
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                selection4 = Cx5DNvgqKuPIupb0bfD(hcqCKlCArGL8RVM2Y49(Me))
                If VgbbZn6B5L1xxEM76S7(selection4, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4728), False) = 0 OrElse VgbbZn6B5L1xxEM76S7(selection4, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4830), False) = 0 Then
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
                Else
                    sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13354))
                End If
            Else
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, Cx5DNvgqKuPIupb0bfD(oDuUXWC8cYDnSVhjmEJ(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            End If
            ' This constant is appended whatever the choice above it was.
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13346))
            sentence = sL7IDfIWu7JvIB0CgIW(sentence, cgSPSFQ4VJEeyMY81Yv(FYmMiT6lqQ03861yt3R(ToS7AqLONKMIdOW8Nnp(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4684), 1, -1, CompareMethod.Binary), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804))
            sentence = AAi8Vy6aLbsHcklGf3E(mgCubwHkdKML8Ze5wGp(mgCubwHkdKML8Ze5wGp(sentence, J4JdCqHtTY6npU6TPCE(VgbbZn6B5L1xxEM76S7(FYmMiT6lqQ03861yt3R(gWkKF4LddQ91J67xxmx(Me)), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(13362), False) = 0, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4734), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(4776))), EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804)))
            sentence = rsCO8UQ6ihDSRJNj3jk(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(7222))
            If DcZgJFIbsO3pjcxMrum(KmYQgbQlYvdybJd26IB(WRKZMSFIhi)) Then
                sentence = sL7IDfIWu7JvIB0CgIW(sentence, EkhaPjxnrwHw1AiFpD.e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1804), Cx5DNvgqKuPIupb0bfD(hcqCKlCArGL8RVM2Y49(Me)))
            End If
            f4c1NVQ97HuFbEtEdq7(VVxS4mIEyPEL0Pcs06c(Me), Yi3ZvEMm9u, sentence, TobiSvZSYWtG3x4D7gW(uRmxBwCHVZNtqfAtbeH(Me)))
        End If
    End Sub

End Class
