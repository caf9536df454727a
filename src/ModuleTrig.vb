''' <summary>
''' Solves a right triangle in place: Run and Rise are the legs, Slope the hypotenuse, and the two
''' acute angles are in degrees, with any argument passed as zero treated as unknown and filled
''' through the ByRef parameters. Checks come first and report through message boxes; an angle
''' outside 0 to 90 stops the solve, while an angle sum other than 90 only warns. Each pass applies
''' sine, cosine, tangent and inverse rules in a fixed order, then calls itself again while some
''' value is still zero and the pass changed something.
''' </summary>
Module ModuleTrig
  '' ######################################################################################################################
  '' ######################################################################################################################
  ''                                                                                                               TRIGONOMETRY
  '' ######################################################################################################################
  '' ######################################################################################################################
  Public Sub subSolveTriangle(ByRef Run As Double, ByRef Rise As Double, ByRef Slope As Double, _
                              ByRef BottomAngle As Double, ByRef TopAngle As Double)
    Dim TopRadians As Double
    Dim BottomRadians As Double
    Dim Sine As Double
    ' The sum is only checked when both angles are given, and it is rounded to whole degrees; a
    ' mismatch warns but the solve goes on with both angles as given.
    If BottomAngle <> 0 And TopAngle <> 0 Then
      If Math.Round((TopAngle + BottomAngle), 0) <> 90 Then MsgBox("The Sum Of The Two Angles Must Equal 90 Degrees", MsgBoxStyle.Information)
    End If
    ' An angle outside 0 to 90 degrees stops the solve before anything is written back.
    If TopAngle > 90 Or TopAngle < 0 Then MsgBox("Invalid Angle", MsgBoxStyle.Information) : Exit Sub
    If BottomAngle > 90 Or BottomAngle < 0 Then MsgBox("Invalid Angle", MsgBoxStyle.Information) : Exit Sub
    ' One given angle yields its complement, so BottomAngle 30 gives TopAngle 60; this reaches the
    ' caller even when no length is known.
    If BottomAngle <> 0 And TopAngle = 0 Then TopAngle = 90 - BottomAngle
    If TopAngle <> 0 And BottomAngle = 0 Then BottomAngle = 90 - TopAngle
    ' Only non-zero values are compared, and a Slope equal to a leg passes this test.
    If (Rise <> 0 And Slope <> 0 And Slope < Rise) Or _
       (Run <> 0 And Slope <> 0 And Slope < Run) Then
      MsgBox("The Slope Must Be Greater Than Either The Run Or The Rise", MsgBoxStyle.Information)
    ElseIf Rise <> 0 Or Run <> 0 Or Slope <> 0 Then
      ' These copies let the end of the pass tell whether anything was filled in.
      Dim OldRun As Double = Run
      Dim OldRise As Double = Rise
      Dim OldSlope As Double = Slope
      Dim OldTopAngle As Double = TopAngle
      Dim OldBottomAngle As Double = BottomAngle

      ' A zero angle leaves its radians at zero, which the blocks below read as unknown.
      If TopAngle <> 0 Then TopRadians = TopAngle * Math.PI / 180
      If BottomAngle <> 0 Then BottomRadians = BottomAngle * Math.PI / 180

      If (BottomRadians <> 0 And Rise <> 0) Or (Slope <> 0 And BottomRadians <> 0) Then
        ' BottomAngle is opposite the rise, so Slope 10 at 30 degrees gives Rise 5.
        If Rise = 0 And Slope <> 0 And BottomRadians <> 0 Then Rise = Slope * Math.Sin(BottomRadians)
        If Slope = 0 And Rise <> 0 And BottomRadians <> 0 Then Slope = Rise / Math.Sin(BottomRadians)
      End If

      If (TopRadians <> 0 And Run <> 0) Or (Slope <> 0 And TopRadians <> 0) Then
        ' TopAngle is opposite the run, so the same sine rule fills Run.
        If Run = 0 And Slope <> 0 And TopRadians <> 0 Then Run = Slope * Math.Sin(TopRadians)
        If Slope = 0 And Run <> 0 And TopRadians <> 0 Then Slope = Run / Math.Sin(TopRadians)
      End If

      If (BottomRadians <> 0 And Run <> 0) Or (Slope <> 0 And BottomRadians <> 0) Then
        ' Run is adjacent to the bottom angle, so the cosine rule applies here.
        If Run = 0 And Slope <> 0 And BottomRadians <> 0 Then Run = Slope * Math.Cos(BottomRadians)
        If Slope = 0 And Run <> 0 And BottomRadians <> 0 Then Slope = Run / Math.Cos(BottomRadians)
      End If

      If (TopRadians <> 0 And Rise <> 0) Or (Slope <> 0 And TopRadians <> 0) Then
        If Rise = 0 And Slope <> 0 And TopRadians <> 0 Then Rise = Slope * Math.Cos(TopRadians)
        If Slope = 0 And Rise <> 0 And TopRadians <> 0 Then Slope = Rise / Math.Cos(TopRadians)
      End If

      If (TopRadians <> 0 And Run <> 0) Or (TopRadians <> 0 And Rise <> 0) Then
        ' The tangent of the top angle is Run over Rise, so Rise 4 at 45 degrees gives Run of
        ' about 4.
        If Run = 0 And Rise <> 0 And TopRadians <> 0 Then Run = Rise * Math.Tan(TopRadians)
        If Rise = 0 And Run <> 0 And TopRadians <> 0 Then Rise = Run / Math.Tan(TopRadians)
      End If

      If (BottomRadians <> 0 And Run <> 0) Or (BottomRadians <> 0 And Rise <> 0) Then
        If Rise = 0 And Run <> 0 And BottomRadians <> 0 Then Rise = Run * Math.Tan(BottomRadians)
        If Run = 0 And Rise <> 0 And BottomRadians <> 0 Then Run = Rise / Math.Tan(BottomRadians)
      End If

      If TopRadians = 0 And Run <> 0 And Rise <> 0 Then
        ' Two legs give each angle by arctangent, so Run 3 and Rise 4 give TopAngle of about
        ' 36.87.
        If Run <> 0 And Rise <> 0 And TopRadians = 0 Then TopRadians = Math.Atan(Run / Rise)
        TopAngle = TopRadians * 180 / Math.PI
      End If

      If BottomRadians = 0 And Run <> 0 And Rise <> 0 Then
        If Rise <> 0 And Run <> 0 And BottomRadians = 0 Then BottomRadians = Math.Atan(Rise / Run)
        BottomAngle = BottomRadians * 180 / Math.PI
      End If

      If TopRadians = 0 And Run <> 0 And Slope <> 0 Then
        Sine = Run / Slope
        ' This is the arcsine written through arctangent, so Run 5 and Slope 10 give Sine 0.5 and
        ' TopAngle 30.
        TopRadians = Math.Atan(Sine / Math.Sqrt(-Sine * Sine + 1))
        TopAngle = TopRadians * 180 / Math.PI
      End If

      If BottomRadians = 0 And Rise <> 0 And Slope <> 0 Then
        Sine = Rise / Slope
        BottomRadians = Math.Atan(Sine / Math.Sqrt(-Sine * Sine + 1))
        BottomAngle = BottomRadians * 180 / Math.PI
      End If

      Dim Changed As Boolean = Run <> OldRun Or Rise <> OldRise Or Slope <> OldSlope Or _
                               TopAngle <> OldTopAngle Or BottomAngle <> OldBottomAngle
      ' A pass that changes nothing ends the recursion, so values that cannot be derived stay
      ' zero.
      If (Run = 0 Or Rise = 0 Or Slope = 0 Or TopRadians = 0 Or BottomRadians = 0) And Changed Then subSolveTriangle(Run, Rise, Slope, BottomAngle, TopAngle)
    End If
  End Sub

End Module
