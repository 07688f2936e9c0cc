' Converts a measured level into a tank volume or another output value. VolumeC picks a routine by
' Outtype, the shape routine computes a raw result from the shared values f1 to f9, and
' VolumeUnits then scales that result and sets displayunits. The shape routines overwrite f1 to f9
' in place: they halve diameters, swap slots and store intermediates there. The caller must
' therefore load fresh dimensions before every VolumeC call, because a repeat call on the same
' values gives a different result. Outtypes 0, 1, 7 and 11 skip VolumeUnits and handle their own
' units.
Option Explicit On
Option Strict On
Imports System.Math
Imports System.Drawing.Text

Module Module2

    ''' <summary>
    ''' Shared tank dimensions and scratch values. What each slot means depends on the shape
    ''' routine, and most routines reuse the free slots for intermediates.
    ''' </summary>
    Public f1, f2, f3, f4, f5, f6, f7, f8, f9 As Single

    ''' <summary>
    ''' ValD is the raw reading and VolumeR receives the result. Units codes 1 to 3 each scale ValD
    ''' by a fixed factor, and any other code leaves it unchanged. For Outtype 1, DecPlace then
    ''' shifts the decimal point, so ValD 1234 with Units 0 and DecPlace 2 gives 12.34, and a
    ''' negative result becomes 0. An unknown Outtype gives 0.
    ''' </summary>
    Public Sub VolumeC(ByVal ValD As Single, ByRef VolumeR As Single, ByVal DecPlace As Integer, ByVal Units As Integer, ByVal volunits As Integer, ByVal Outtype As Integer)

        If Outtype = 7 Then
            If Units = 1 Then
                ValD = CSng(ValD * 0.003280839896)
            ElseIf Units = 2 Then
                ValD = CSng(ValD * 0.03937007875)
            ElseIf Units = 3 Then
                ValD = CSng(ValD * 0.001)
            End If
            ' Outtype 7 yields f2 times the converted reading, divided by 1000, so f2 must be set
            ' before the call.
            POUNDS(ValD, VolumeR)
            displayunits = "Pounds"
        ElseIf Outtype = 0 Then
            If Units = 1 Then
                ValD = CSng(ValD * 0.003280839896)
            ElseIf Units = 2 Then
                ValD = CSng(ValD * 0.03937007875)
            ElseIf Units = 3 Then
                ValD = CSng(ValD * 0.001)
            End If
            VolumeR = ValD
        ElseIf Outtype = 1 Then
            If Units = 1 Then
                ValD = CSng(ValD * 0.003280839896)
            ElseIf Units = 2 Then
                ValD = CSng(ValD * 0.03937007875)
            ElseIf Units = 3 Then
                ValD = CSng(ValD * 0.001)
            End If
            VolumeR = ValD
            If DecPlace = 1 Then
                VolumeR = CSng(VolumeR * 0.1)
            ElseIf DecPlace = 2 Then
                VolumeR = CSng(VolumeR * 0.01)
            ElseIf DecPlace = 3 Then
                VolumeR = CSng(VolumeR * 0.001)
            Else
                VolumeR = VolumeR * 1
            End If
            If VolumeR < 0 Then VolumeR = 0
        ElseIf Outtype = 2 Then
            SCTWHB(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 3 Then
            SCTWCB(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 4 Then
            SRT(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 5 Then
            HCT(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 6 Then
            ST(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 8 Then
            ' Outtype 8 always yields 0 but still sets the unit label through VolumeUnits.
            VolumeR = 0
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 9 Then
            OilTank1(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 10 Then
            OilTank2(ValD, VolumeR)
            VolumeUnits(VolumeR, volunits)
        ElseIf Outtype = 11 Then
            ' The polynomial applies its own unit conversion, by the module-level units, which
            ' takes the Units argument here, and skips VolumeUnits.
            Module1.units = Units
            polynomial(ValD, VolumeR)
        Else
            VolumeR = 0
        End If
    End Sub
    ''' <summary>
    ''' Each code multiplies by a fixed factor and sets displayunits. An unknown code leaves both
    ''' the value and the previous displayunits as they were.
    ''' </summary>
    Sub VolumeUnits(ByRef VolumeT As Single, ByVal VolUnits As Integer)
        If VolUnits = 1 Then
            'converting to feet cubed
            VolumeT = CSng(VolumeT * 3.5314666721E-08)
            displayunits = "feet^3"
        ElseIf VolUnits = 2 Then
            'converting to million feet cubed
            VolumeT = CSng(VolumeT * 3.5314666721E-14)
            displayunits = "M. feet^3"
        ElseIf VolUnits = 3 Then
            'converting to gallons
            VolumeT = CSng(VolumeT * 2.6417205236E-07)
            displayunits = "Gallons"
        ElseIf VolUnits = 4 Then
            'converting to meters cubed
            VolumeT = CSng(VolumeT * 0.000000001)
            displayunits = "Meters^3"
        ElseIf VolUnits = 5 Then
            'converting to liters
            VolumeT = CSng(VolumeT * 0.000001)
            displayunits = "Liters"
        ElseIf VolUnits = 6 Then
            'converting to inches cubed
            VolumeT = CSng(VolumeT * 6.1023744095E-05)
            displayunits = "inches^3"
        ElseIf VolUnits = 7 Then
            'converting to Barrels
            VolumeT = CSng(VolumeT * 6.289810770476191E-09)
            displayunits = "Barrels"
        Else
            'Error
            VolumeT = VolumeT
        End If
    End Sub
    
    ''' <summary>
    ''' f2 is the diameter, halved here to a radius r, and f3 is the depth of the bottom. Above the
    ''' bottom, f5 reduces to pi r² (2 f3)/3, which is a hemisphere when f3 equals r. A cylinder of
    ''' height VDist - f3 is then added to it.
    ''' </summary>
    Sub SCTWHB(ByVal VDist As Single, ByRef VolumeT As Single)

        'form for a Cylindrical Conserving Tank With a Hemispherical Bottom

        f2 = CSng(f2 / 2.0)
        If VDist > f3 Then
            f5 = CSng(PI * f2 * f2 * (3.0 * f3 - f3) * f3 * f3)
            If f3 > 0 Then
                f5 = CSng(f5 / (3.0 * f3 * f3))
            Else
                f5 = 0
            End If
            f6 = CSng(PI * f2 * f2 * (VDist - f3))
            VolumeT = f6 + f5
        Else
            ' Within the bottom, the volume is pi r² (3 f3 - h) h² / (3 f3²), which reduces to the
            ' spherical cap formula when f3 equals r.
            f5 = CSng(PI * f2 * f2 * (3.0 * f3 - VDist) * VDist * VDist)
            VolumeT = CSng(f5 / (3.0 * f3 * f3))
        End If

    End Sub

    ''' <summary>
    ''' f2 and f3 are the top and bottom diameters of the cone, both halved in place, and f4 is the
    ''' cone height. Volumes use the frustum formula pi h (R² + r² + R r)/3.
    ''' </summary>
    Sub SCTWCB(ByVal VDist As Single, ByRef VolumeT As Single)

        'form for a Cylindrical Conserving Tank With a Conical Bottom

        f2 = CSng(f2 / 2.0)
        f3 = CSng(f3 / 2.0)
        If VDist > f4 Then
            f7 = CSng(PI * f4 * (f2 * f2 + f3 * f3 + f2 * f3) / 3.0)
            f6 = CSng(PI * f2 * f2 * (VDist - f4))
            VolumeT = f6 + f7
        Else
            ' Below the cone top, the radius at level VDist grows linearly from the bottom radius.
            ' If the bottom is not narrower than the top, f6 is 0 and the radius stays at the
            ' bottom radius. f4 is then overwritten with VDist, so the same frustum formula gives
            ' the filled part.
            If f2 > f3 Then
                f6 = f2 - f3
            Else
                f6 = 0
            End If
            f2 = f3 + (f6 * VDist) / f4
            f4 = VDist
            VolumeT = CSng(PI * f4 * (f2 * f2 + f3 * f3 + f2 * f3) / 3.0)
        End If

    End Sub


    ''' <summary>
    ''' f4 by f5 are the bottom sides and f2 by f3 the top sides of a sloped section of height f6.
    ''' The prismoid formula h(a·b' + a'·b + 2(a·b + a'·b'))/6 gives the volume of that section, and
    ''' above f6 a straight box with an f2 by f3 cross-section is added.
    ''' </summary>
    Sub SRT(ByVal VDist As Single, ByRef VolumeT As Single)

        'form for a Rotated Tank

        If VDist > f6 Then
            f7 = CSng(f6 * (f2 * f5 + f3 * f4 + 2.0 * (f2 * f3 + f4 * f5)) / 6.0)
            VolumeT = f7 + f2 * f3 * (VDist - f6)
        Else
            ' The sides at level VDist are interpolated linearly and overwrite f2 and f3. For
            ' example, f4 = 2, f2 = 4, f6 = 10 and VDist = 5 give 3.
            f2 = f4 + (f2 - f4) * VDist / f6
            f3 = f5 + (f3 - f5) * VDist / f6
            VolumeT = CSng(VDist * (f2 * f5 + f3 * f4 + 2.0 * (f2 * f3 + f4 * f5)) / 6.0)
        End If

    End Sub


    ''' <summary>
    ''' After the swap, f2 is the diameter and f3 the cylinder length. f6 is the radius, and a zero
    ''' radius returns 0 before any division by it.
    ''' </summary>
    Sub HCT(ByVal VDist As Single, ByRef VolumeT As Single)

        ' form for horizontal cylindrical tank
        ' same form applies for loads
        ' f1 is a temp to swap values

        f1 = f3
        f3 = f2
        f2 = f1

        f6 = CSng(f2 / 2.0)
        If f6 = 0 Then
            VolumeT = 0
            Exit Sub
        End If

        ' Capping the level at the diameter keeps the Acos argument 1 - h/r within -1 to 1 for any
        ' non-negative level.
        If VDist > f2 Then VDist = f2
        If f4 > 3.0 * f6 Then f4 = CSng(3.0 * f6)  ' if rod is too long
        ' End term: the spherical cap volume scaled by f4/f6. When f4 equals the radius this is a
        ' plain spherical cap, and f4 is limited to three radii.
        VolumeT = CSng(PI * f4 * (3 * f6 - VDist) * VDist * VDist / (3 * f6))
        ' Circular segment area r² acos(1 - h/r) - (r - h) sqrt(2rh - h²) for fill depth h. The
        ' next line multiplies it by the length.
        f8 = CSng(Sqrt((2 * f6 - VDist) * VDist) * (VDist - f6) + f6 * f6 * Acos(1 - VDist / f6))
        VolumeT = f8 * f3 + VolumeT ' volume from bar across the middle

    End Sub

    ''' <summary>
    ''' f2 is the diameter, halved in place, and the result is the spherical cap volume for depth
    ''' VDist. For example, diameter 2 and VDist 1 give 2π/3, which is half the sphere.
    ''' </summary>
    Sub ST(ByVal VDist As Single, ByRef VolumeT As Single)

        'form for Spherical Tank

        f2 = CSng(f2 / 2.0)
        VolumeT = CSng(PI / 3.0 * VDist * VDist * (3.0 * f2 - VDist))

    End Sub

    Sub POUNDS(ByVal VDist As Single, ByRef VolumeT As Single)

        VolumeT = CSng(f2 * VDist / 1000.0)

    End Sub

    ''' <summary>
    ''' After the swap, f2 is the total height, f3 the length and f4 the width. The cross-section is
    ''' a straight part of height f6 with a half circle of radius f4/2 below and above it, and f9 is
    ''' the volume of one half cylinder.
    ''' </summary>
    Sub OilTank1(ByVal VDist As Single, ByRef VolumeT As Single)
        Dim Theta, a1 As Single
        f1 = f3
        f3 = f2
        f2 = f1

        f5 = CSng(f4 / 2.0) 'radius
        f6 = CSng(f2 - 2.0 * f5) 'rectangular height
        f9 = CSng(PI / 2.0 * f5 * f5 * f3) ' volume of the round part

        ' In VB, / is floating division, so 1 / 2 is 0.5. f7 is the central angle of the segment
        ' and r²(θ - sin θ)/2 is its area.
        If VDist < f5 Then
            'half height
            f7 = CSng((2 * Acos((f5 - VDist) / f5)))
            'segment area
            f8 = CSng((1 / 2 * f5 * f5 * (f7 - Sin(f7))))

            VolumeT = f8 * f3
        ElseIf VDist < f5 + f6 Then
            ' In the straight part, the volume is the lower half cylinder plus a box of width f4
            ' up to the level.
            VolumeT = f9 + (VDist - f5) * f4 * f3
        Else
            VolumeT = f9 + f6 * f4 * f3
            ' Theta is the empty depth inside the top half circle. At or above full height it is
            ' 0, so the empty segment is 0 and the whole top half cylinder is added.
            If VDist < f2 Then 'need to subtract
                Theta = f2 - VDist
            Else
                Theta = 0
            End If
            'half height
            f7 = CSng((2 * Acos((f5 - Theta) / f5)))
            'segment area
            f8 = CSng((1 / 2 * f5 * f5 * (f7 - Sin(f7))))
            f8 = f8 * f3
            ' a1 never goes below 0, so the top half can only add volume.
            If f8 < f9 Then
                a1 = f9 - f8
            Else
                a1 = 0
            End If
            VolumeT = VolumeT + a1
        End If
    End Sub

    ''' <summary>
    ''' After the swap, f2 is the height and f3 the length, so the radius is half the height and f6
    ''' is the flat width between the two rounded sides. f9 is the volume of the rounded sides below
    ''' their center line.
    ''' </summary>
    Sub OilTank2(ByVal VDist As Single, ByRef VolumeT As Single)
        Dim Theta, a1 As Single
        f1 = f3
        f3 = f2
        f2 = f1
        f5 = CSng(f2 / 2.0) 'radius
        f6 = CSng(f4 - 2.0 * f5) 'rectangular depth
        f9 = CSng(PI / 2.0 * f5 * f5 * f3)  ' volume of the two round ends together

        If VDist < f5 Then
            'half height
            f7 = CSng((2 * Acos((f5 - VDist) / f5)))

            'segment area
            f8 = CSng((1 / 2 * f5 * f5 * (f7 - Sin(f7))))
            ' Below the center, the two side segments together form one circular segment of depth
            ' VDist, and the flat middle of width f6 is added to it.
            VolumeT = f8 * f3 + f6 * f3 * VDist
        Else
            ' Clamping keeps the flat part at full and Acos in range. At full height Theta is 0
            ' and the whole top half is added.
            If VDist > f2 Then VDist = f2
            VolumeT = f9 + f6 * f3 * VDist
            'amount of the circle to subtract
            'need to subtract away the segment
            Theta = f2 - VDist
            'half height
            f7 = CSng((2 * Acos((f5 - Theta) / f5)))
            'segment area
            f8 = CSng((1 / 2 * f5 * f5 * (f7 - Sin(f7))))
            f8 = f8 * f3
            If f8 < f9 Then
                a1 = f9 - f8
            Else
                a1 = 0
            End If
            VolumeT = VolumeT + a1
        End If
    End Sub

    ''' <summary>
    ''' Cubic fit f2 h³ + f3 h² + f4 h + f5 in the converted level h. For example, f2 = f3 = 0, f4 =
    ''' 2, f5 = 1 and h = 3 give 7.
    ''' </summary>
    Sub polynomial(ByVal VDist As Single, ByRef VolumeT As Single)
        If units = 1 Then
            VDist = CSng(VDist * 0.003280839896)
        ElseIf units = 2 Then
            VDist = CSng(VDist * 0.03937007875)
        ElseIf units = 3 Then
            VDist = CSng(VDist * 0.001)
        End If
        VolumeT = CSng(f2 * VDist * VDist * VDist + f3 * VDist * VDist + f4 * VDist + f5)
    End Sub
End Module
