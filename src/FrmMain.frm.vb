' Works out lens figures for a camera: the focal length that fits a scene width or height at a
' distance, the distance for a focal length and scene size, and an illumination value scaled by
' the square of a ratio of two inputs. Results are shown in separate control arrays for sensor
' sizes 4, 3 and 2, which are displayed as "1/4", "1/3" and "1/2". Selection runs in a fixed
' chain: ChkCameraSelect enables the controls, an OptCameraType button fills LstCamera, and a
' camera or lens choice sets the shared str_P_CCD, str_P_fMin and str_P_fMax. The calculation
' routines read those values, along with str_Edit_Flg and the ST_cameraData and ST_lensData
' tables.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking the box enables the selection chain. Unchecking it resets the selection, turns
    ''' every result label back on, forgets the chosen sensor and focal range, and recomputes the
    ''' results.
    ''' </summary>
    Private Sub ChkCameraSelect_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkCameraSelect.CheckStateChanged
        If ChkCameraSelect.CheckState = System.Windows.Forms.CheckState.Checked Then
            SubObjectActivate()
        Else
            SubLensSelectInit()

            Sub_lbl_ON()
            ' An empty str_P_CCD gives Val of 0, so SubCaluWL_f and SubCalufW_L take their Else
            ' branch and fill the focal and distance labels for all three sensor sizes.
            str_P_CCD = ""
            str_P_fMax = ""
            str_P_fMin = ""
            ' Sub_lbl_ON and the clearing above must run before these recalculations, so the
            ' results land in enabled labels for every size.
            SubCaluWL_f()
            SubCalufW_L()
            SubCalufL_angle()
        End If
    End Sub

    ''' <summary>
    ''' The selection controls start disabled and empty, and the camera and lens tables are loaded
    ''' before any list event can search them.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SubLensSelectInit()
        SubInitCameraData()
        SubInitLensData()
    End Sub

    ''' <summary>
    ''' Enables the frames, both lists, the three type buttons and the info labels, then resets the
    ''' info labels to their bare captions. The lists stay empty until a type button is checked.
    ''' </summary>
    Private Sub SubObjectActivate()
        Dim i As Short

        FraCameraType.Enabled = True
        FraCameraSlect.Enabled = True
        FraLens.Enabled = True
        LstLens.Enabled = True
        LstCamera.Enabled = True

        For i = 0 To 2
            OptCameraType(i).Enabled = True
        Next i

        Lblccd.Enabled = True
        Lblfmax.Enabled = True
        Lblfmin.Enabled = True
        LblPic_a.Enabled = True
        LblPic_b.Enabled = True
        LblPic_ab.Enabled = True
        SubLensInfoInit()
    End Sub

    ''' <summary>
    ''' Resets the sensor, focal and pixel labels to their caption constants with no value appended,
    ''' so figures from an earlier choice do not linger.
    ''' </summary>
    Private Sub SubLensInfoInit()
        Lblccd.Text = LBL_CCD
        Lblfmax.Text = LBL_FMAX
        Lblfmin.Text = LBL_FMIN
        LblPic_a.Text = LBL_PIXEL_A
        LblPic_b.Text = LBL_PIXEL_B
        LblPic_ab.Text = LBL_PIXEL_AB
    End Sub

    ''' <summary>
    ''' Unchecking all three type buttons means the next check raises CheckedChanged again and
    ''' refills LstCamera from scratch.
    ''' </summary>
    Private Sub SubLensSelectInit()
        FraCameraSlect.Enabled = False
        FraLens.Enabled = False
        FraCameraType.Enabled = False
        OptCameraType.Item(0).Enabled = False
        OptCameraType.Item(1).Enabled = False
        OptCameraType.Item(2).Enabled = False

        Lblccd.Enabled = False
        Lblfmax.Enabled = False
        Lblfmin.Enabled = False
        LblPic_a.Enabled = False
        LblPic_ab.Enabled = False
        LblPic_b.Enabled = False
        SubLensInfoInit()
        Dim i As Short

        For i = 0 To 2
            OptCameraType(i).Checked = False
        Next i

        LstCamera.Items.Clear()
        LstLens.Items.Clear()
    End Sub

    '' Subject: カメラのコンボボックスを選択し、その後、格納する
    Private Sub LstCamera_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LstCamera.SelectedIndexChanged
        ' Searches ST_cameraData for the first record whose code matches the selected text and
        ' stops there. A strF_min of "0" marks a camera whose focal range comes from the lens
        ' list. Any other record supplies its own focal range directly.
        Dim strCamera_Dim As String
        Dim i As Short
        Dim k As Short

        ' The lens list and info labels are cleared first, so a camera with no matching record
        ' leaves nothing from the earlier choice.
        LstLens.Items.Clear()
        SubLensInfoInit()
        strCamera_Dim = VB6.GetItemString(LstCamera, LstCamera.SelectedIndex)
        For i = 0 To UBound(ST_cameraData)

            If strCamera_Dim = ST_cameraData(i).strCameraCode Then

                Txt_ang_f.Text = ""
                Txt_L_f.Text = ""
                If ST_cameraData(i).strF_min = "0" Then
                    ' Only lenses whose intCCD equals the camera's intCCD are offered. The focal
                    ' range is then set when the user picks one in LstLens.
                    For k = 0 To UBound(ST_lensData)
                        If ST_cameraData(i).intCCD = ST_lensData(k).intCCD Then
                            LstLens.Items.Add(ST_lensData(k).strLensCode)
                        End If
                    Next

                    Call Sub_lbl_ON()
                    ' The order matters: Sub_lbl_ON re-enables every size and Sub_lbl_OFF then
                    ' disables the other two. Reversing the calls would leave all sizes enabled.
                    Call Sub_lbl_OFF(ST_cameraData(i).intCCD)
                    Call SubCauMaskOtherInfo(ST_cameraData(i).intCCD)

                    ' The sensor is shown as a fraction, so an intCCD of 3 displays as "1/3".
                    Lblccd.Text = LBL_CCD & "1/" & Trim(Str(ST_cameraData(i).intCCD))
                    LblPic_a.Text = LBL_PIXEL_A & Trim(Str(ST_cameraData(i).intPixles_a))
                    LblPic_b.Text = LBL_PIXEL_B & Trim(Str(ST_cameraData(i).intPixles_b))
                    LblPic_ab.Text = LBL_PIXEL_AB & Trim(ST_cameraData(i).strPixles_ab)


                    ' These three camera codes skip the filtered list. Only lens record 4 is
                    ' offered and selected, which runs LstLens_SelectedIndexChanged. The lines
                    ' after it then set the shared values from the camera's intCCD and lens 4's
                    ' focal range.
                    If ST_cameraData(i).strCameraCode = "WV-NP304" Or ST_cameraData(i).strCameraCode = "WV-NP1000 full scan" _
                                 Or ST_cameraData(i).strCameraCode = "WV-NP1000 partial scan" Then
                        LstLens.Items.Clear()
                        LstLens.Items.Add(ST_lensData(4).strLensCode)
                        LstLens.SetSelected(0, True)
                        str_P_CCD = ST_cameraData(i).intCCD
                        str_P_fMin = ST_lensData(4).strF_min
                        str_P_fMax = ST_lensData(4).strF_max

                        Txt_ang_f.Text = str_P_fMin
                        Txt_L_f.Text = str_P_fMin

                        Lblfmax.Text = LBL_FMAX & Trim(str_P_fMax)
                        Lblfmin.Text = LBL_FMIN & Trim(str_P_fMin)
                    End If

                    ' Returning here keeps the fixed-range path below from overwriting the
                    ' lens-based figures.
                    Exit Sub

                End If
                ' Fixed-range camera: every figure comes from the camera record itself.
                Call Sub_lbl_ON()
                Call Sub_lbl_OFF(ST_cameraData(i).intCCD)
                Lblccd.Text = LBL_CCD & "1/" & Trim(Str(ST_cameraData(i).intCCD))
                Lblfmax.Text = LBL_FMAX & Trim(ST_cameraData(i).strF_max)
                Lblfmin.Text = LBL_FMIN & Trim(ST_cameraData(i).strF_min)
                LblPic_a.Text = LBL_PIXEL_A & Trim(Str(ST_cameraData(i).intPixles_a))
                LblPic_b.Text = LBL_PIXEL_B & Trim(Str(ST_cameraData(i).intPixles_b))
                LblPic_ab.Text = LBL_PIXEL_AB & Trim(ST_cameraData(i).strPixles_ab)
                ' Under Option Strict Off the Short is converted to text such as "3", which the
                ' Select Case in SubCaluWL_f and SubCalufW_L compares against "4", "3" and "2".
                str_P_CCD = ST_cameraData(i).intCCD
                str_P_fMin = ST_cameraData(i).strF_min
                str_P_fMax = ST_cameraData(i).strF_max
                ' Both focal text boxes start at the minimum focal length of the range.
                Txt_ang_f.Text = str_P_fMin
                Txt_L_f.Text = str_P_fMin

                Call SubCauMaskOtherInfo(ST_cameraData(i).intCCD)
                Exit Sub
            End If

        Next
    End Sub

    ''' <summary>
    ''' For sensor size 4, 3 or 2, sets the other two sizes' angle labels (indexes 1 to 6) and
    ''' distance label (index 1) to "0". Focal labels are left as they are, and any other intCCD
    ''' changes nothing.
    ''' </summary>
    Private Sub SubCauMaskOtherInfo(ByRef intCCD As Short)
        Dim i As Short
        Select Case intCCD
            Case 4
                For i = 1 To 6
                    Lbl_angle_3(i).Text = "0"
                    Lbl_angle_2(i).Text = "0"
                Next i
                Lbl_L3(1).Text = "0"
                lbl_L_2(1).Text = "0"
            Case 3
                For i = 1 To 6
                    Lbl_angle_4(i).Text = "0"
                    Lbl_angle_2(i).Text = "0"
                Next i
                lbl_L_2(1).Text = "0"
                lbl_L_4(1).Text = "0"
            Case 2
                For i = 1 To 6
                    Lbl_angle_4(i).Text = "0"
                    Lbl_angle_3(i).Text = "0"
                Next i
                lbl_L_4(1).Text = "0"
                Lbl_L3(1).Text = "0"
        End Select
    End Sub
    ''' <summary>
    ''' Copies the minimum focal length into the angle focal box and the distance-width box.
    ''' </summary>
    Private Sub SubreflectNum()
        Txt_ang_f.Text = str_P_fMin
        Txt_L_W.Text = str_P_fMin
    End Sub

    ''' <summary>
    ''' Enables every angle label (indexes 0 to 6) and every focal and distance label (indexes 0 and
    ''' 1) for all three sizes. Sub_lbl_OFF then narrows this to one size.
    ''' </summary>
    Private Sub Sub_lbl_ON()
        Dim i As Short
        For i = 0 To 6
            Lbl_angle_4(i).Enabled = True
            Lbl_angle_3(i).Enabled = True
            Lbl_angle_2(i).Enabled = True
        Next i

        For i = 0 To 1
            lbl_f_3(i).Enabled = True
            lbl_f_2(i).Enabled = True
            Lbl_L3(i).Enabled = True
            lbl_L_2(i).Enabled = True
            lbl_f_4(i).Enabled = True
            lbl_L_4(i).Enabled = True
        Next i
    End Sub

    ''' <summary>
    ''' Disables the labels of the two sizes other than intCCD. Any value outside 4, 3 and 2 leaves
    ''' everything enabled.
    ''' </summary>
    Private Sub Sub_lbl_OFF(ByRef intCCD As Short)
        Dim i As Short
        Select Case intCCD
            Case 4
                For i = 0 To 6
                    Lbl_angle_3(i).Enabled = False
                    Lbl_angle_2(i).Enabled = False
                Next i

                For i = 0 To 1
                    lbl_f_3(i).Enabled = False
                    lbl_f_2(i).Enabled = False
                    Lbl_L3(i).Enabled = False
                    lbl_L_2(i).Enabled = False
                Next i
            Case 3
                For i = 0 To 6
                    Lbl_angle_4(i).Enabled = False
                    Lbl_angle_2(i).Enabled = False
                Next i

                For i = 0 To 1
                    lbl_f_4(i).Enabled = False
                    lbl_f_2(i).Enabled = False
                    lbl_L_4(i).Enabled = False
                    lbl_L_2(i).Enabled = False
                Next i
            Case 2
                For i = 0 To 6
                    Lbl_angle_3(i).Enabled = False
                    Lbl_angle_4(i).Enabled = False
                Next i
                For i = 0 To 1
                    lbl_f_3(i).Enabled = False
                    lbl_f_4(i).Enabled = False
                    Lbl_L3(i).Enabled = False
                    lbl_L_4(i).Enabled = False
                Next i
        End Select
    End Sub

    ''' <summary>
    ''' Takes the focal range and sensor size from the first lens whose code matches. The lens's
    ''' intCCD replaces whatever the camera set in str_P_CCD.
    ''' </summary>
    Private Sub LstLens_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LstLens.SelectedIndexChanged
        Dim i As Short
        Dim strLens_Dim As String

        strLens_Dim = VB6.GetItemString(LstLens, LstLens.SelectedIndex)

        For i = 0 To UBound(ST_lensData)
            If strLens_Dim = ST_lensData(i).strLensCode Then
                Lblfmax.Text = LBL_FMAX & Trim(ST_lensData(i).strF_max)
                Lblfmin.Text = LBL_FMIN & Trim(ST_lensData(i).strF_min)
                str_P_fMin = ST_lensData(i).strF_min
                str_P_fMax = ST_lensData(i).strF_max
                str_P_CCD = ST_lensData(i).intCCD

                Txt_ang_f.Text = str_P_fMin
                Txt_L_f.Text = str_P_fMin
                Call SubCauMaskOtherInfo(ST_lensData(i).intCCD)
                Exit Sub
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Unchecking the previous button also raises this event, so only the button becoming checked
    ''' refills the list. Index 0, 1 and 2 select the types "BOX", "DOME" and "PTZ", in table order.
    ''' </summary>
    Private Sub OptCameraType_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptCameraType.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = OptCameraType.GetIndex(eventSender)
            Dim i As Short

            With LstCamera
                LstCamera.Items.Clear()
                LstLens.Items.Clear()
                SubLensInfoInit()
                Sub_lbl_ON()
                Select Case Index
                    Case 0
                        For i = 0 To UBound(ST_cameraData)
                            If ST_cameraData(i).strType = "BOX" Then
                                LstCamera.Items.Add(ST_cameraData(i).strCameraCode)
                            End If
                        Next i

                    Case 1
                        For i = 0 To UBound(ST_cameraData)
                            If ST_cameraData(i).strType = "DOME" Then
                                LstCamera.Items.Add(ST_cameraData(i).strCameraCode)
                            End If
                        Next i

                    Case 2
                        For i = 0 To UBound(ST_cameraData)
                            If ST_cameraData(i).strType = "PTZ" Then
                                LstCamera.Items.Add(ST_cameraData(i).strCameraCode)
                            End If
                        Next i

                End Select

            End With
        End If
    End Sub

    ''' <summary>
    ''' Computes M1 = M0 * (F1 / F0)^2 from the three text boxes. An empty box shows "NULL" and
    ''' stops without converting anything.
    ''' </summary>
    Private Sub SubCaluillumination(ByRef Txtobje As String)
        Dim doublef0 As Double ' focal 1
        Dim doublef1 As Double 'focal 2
        Dim doubleout As Double    'Calculation result
        Dim double_M As Double

        doubleout = 0
        If Txtillumination_M0.Text = "" Then
            Txtillumination_M1.Text = "NULL"
            Exit Sub
        End If
        If Txt_F0.Text = "" Then
            Txtillumination_M1.Text = "NULL"
            Exit Sub
        End If

        If Txt_F1.Text = "" Then
            Txtillumination_M1.Text = "NULL"
            Exit Sub
        End If

        ' Text that is not a number, such as a lone ".", fails its CDbl conversion below and
        ' shows "NULL" through ERR_ROUTIN.
        On Error GoTo ERR_ROUTIN

        If Txtillumination_M0.Text <> "" Then
            double_M = CDbl(Txtillumination_M0.Text)
        End If

        If Txt_F0.Text <> "" Then
            doublef0 = CDbl(Txt_F0.Text)
        End If

        If Txt_F1.Text <> "" Then
            doublef1 = CDbl(Txt_F1.Text)
        End If

        ' For example, M0 = 10, F0 = 1.4 and F1 = 2.8 give a ratio of 2, squared to 4, so the
        ' result is 40.
        doubleout = double_M * ((doublef1 / doublef0) * (doublef1 / doublef0))

        ' "##0.00" shows at least one integer digit and exactly two decimals, so 40 displays as
        ' "40.00".
        Txtillumination_M1.Text = VB6.Format(ToHalfAdjust(doubleout, 2), "##0.00")
        Exit Sub
ERR_ROUTIN:
        Txtillumination_M1.Text = "NULL"
        Exit Sub
    End Sub


    '#######################################################
    '   Sub process    :  SubCaluWL_f
    '   Outline        : calculate focal
    '   History        : 2007.9.4
    '#######################################################
    Private Sub SubCaluWL_f()
        ' In Visual Basic .NET the trailing As Double applies to every name in the list, so all
        ' six are Doubles that start at 0.
        Dim dblW, dblL, dblH, dblF_2, dblF_3, dblF_4 As Double
        ' Text that is not a number, such as a lone ".", leaves its value at 0 as an empty box does.
        On Error Resume Next
        If TxtWandL_W.Text <> "" Then dblW = CDbl(TxtWandL_W.Text)
        If TxtWandL_L.Text <> "" Then
            dblL = CDbl(TxtWandL_L.Text)
        End If
        If TxtWandL_H.Text <> "" Then dblH = CDbl(TxtWandL_H.Text)

        ' str_Edit_Flg names the box last edited. The other dimension is derived at a 4:3 ratio
        ' and rounded to one decimal: a width of 8 gives a height of 6.0, and a height of 6 gives
        ' a width of 8.0.
        If dblW >= 0 And str_Edit_Flg = "TxtWandL_W" Then
            dblH = ToHalfAdjust(dblW * 0.75, 1)
            TxtWandL_H.Text = dblH
        End If

        If dblH >= 0 And str_Edit_Flg = "TxtWandL_H" Then
            dblW = ToHalfAdjust(dblH * 4 / 3, 1)
            TxtWandL_W.Text = dblW
        End If
        ' Width takes precedence, and height is used only when the width is not positive. With no
        ' distance entered, every focal value stays 0 and shows "0.0".
        If dblW > 0 Then
            If TxtWandL_L.Text <> "" Then
                ' Focal length = sensor width / scene width * distance, for each sensor size.
                ' For example, W = 4.8 and L = 10 give f_3 = 4.8 / 4.8 * 10 = 10.0 and f_4 = 3.6 /
                ' 4.8 * 10 = 7.5.
                dblF_4 = ToHalfAdjust(CCD4_A / dblW * dblL, 1)
                dblF_3 = ToHalfAdjust(CCD3_A / dblW * dblL, 1)
                dblF_2 = ToHalfAdjust(CCD2_A / dblW * dblL, 1)
            End If
        ElseIf dblH > 0 Then
            If TxtWandL_L.Text <> "" Then
                ' The height path divides the sensor's second dimension constant by the scene
                ' height instead.
                dblF_4 = ToHalfAdjust(CCD4_B / dblH * dblL, 1)
                dblF_3 = ToHalfAdjust(CCD3_B / dblH * dblL, 1)
                dblF_2 = ToHalfAdjust(CCD2_B / dblH * dblL, 1)
            End If
        End If

        ' With a sensor size chosen, only that size's label is updated and the masked ones keep
        ' their "0". With none chosen, all three are filled.
        If Val(str_P_CCD) > 1 Then
            Select Case str_P_CCD
                Case "4"
                    lbl_f_4(1).Text = VB6.Format(dblF_4, "##0.0")
                Case "3"
                    lbl_f_3(1).Text = VB6.Format(dblF_3, "##0.0")
                Case "2"
                    lbl_f_2(1).Text = VB6.Format(dblF_2, "##0.0")
            End Select
        Else
            lbl_f_4(1).Text = VB6.Format(dblF_4, "##0.0")
            lbl_f_3(1).Text = VB6.Format(dblF_3, "##0.0")
            lbl_f_2(1).Text = VB6.Format(dblF_2, "##0.0")
        End If

    End Sub

        ''' <summary>
        ''' Computes the distance at which a focal length covers the entered scene width, or the
        ''' height when the width is not positive, for each sensor size. It writes to the distance
        ''' labels in the same way SubCaluWL_f writes to the focal labels.
        ''' </summary>
        Private Sub SubCalufW_L()
            Dim dblW1, dblL1, dblf1, dblH As Double
            Dim dblL_4, dblL_3, dblL_2 As Double
            ' Text that is not a number, such as a lone ".", leaves its value at 0 as an empty box does.
            On Error Resume Next

            If Txt_L_W.Text <> "" Then
                dblW1 = CDbl(Txt_L_W.Text)
            End If
            If Txt_L_f.Text <> "" Then
                dblf1 = CDbl(Txt_L_f.Text)
            End If
            If Txt_L_H.Text <> "" Then
                dblH = CDbl(Txt_L_H.Text)
            End If

            ' Keeps width and height at 4:3 depending on which box was edited last, using the same
            ' rounding as SubCaluWL_f.
            If dblW1 >= 0 And str_Edit_Flg = "Txt_L_W" Then
                dblH = ToHalfAdjust(dblW1 * 0.75, 1)
                Txt_L_H.Text = dblH
            End If

            If dblW1 >= 0 And str_Edit_Flg = "Txt_L_H" Then
                dblW1 = ToHalfAdjust(dblH * 4 / 3, 1)
                Txt_L_W.Text = dblW1
            End If

            If dblW1 > 0 Then
                If Txt_L_W.Text <> "" Then
                    ' Distance = focal length / sensor width * scene width, the inverse of
                    ' SubCaluWL_f. For example, f = 4.8 and W = 10 give L_3 = 10.0 and L_2 = 4.8 /
                    ' 6.4 * 10 = 7.5.
                    dblL_4 = ToHalfAdjust((dblf1 / CCD4_A * dblW1), 1)
                    dblL_3 = ToHalfAdjust((dblf1 / CCD3_A * dblW1), 1)
                    dblL_2 = ToHalfAdjust((dblf1 / CCD2_A * dblW1), 1)
                End If
            ElseIf dblH > 0 Then
                If Txt_L_H.Text <> "" Then
                    ' Height path: the focal length divided by the sensor's second dimension
                    ' constant, times the scene height.
                    dblL_4 = ToHalfAdjust((dblf1 / CCD4_B * dblH), 1)
                    dblL_3 = ToHalfAdjust((dblf1 / CCD3_B * dblH), 1)
                    dblL_2 = ToHalfAdjust((dblf1 / CCD2_B * dblH), 1)
                End If
            End If
            ' Only the chosen sensor's distance label changes. An empty or non-numeric str_P_CCD
            ' fills all three.
            If Val(str_P_CCD) > 1 Then
                Select Case str_P_CCD
                    Case "4"
                        lbl_L_4(1).Text = VB6.Format(dblL_4, "##0.0")
                    Case "3"
                        Lbl_L3(1).Text = VB6.Format(dblL_3, "##0.0")
                    Case "2"
                        lbl_L_2(1).Text = VB6.Format(dblL_2, "##0.0")
                End Select
            Else
                lbl_L_4(1).Text = VB6.Format(dblL_4, "##0.0")
                Lbl_L3(1).Text = VB6.Format(dblL_3, "##0.0")
                lbl_L_2(1).Text = VB6.Format(dblL_2, "##0.0")
            End If


    End Sub


End Class
