Imports Xunit

''' <summary>One test a job of ../shared/JOBS.md, through FrmMain as the program joins it.</summary>
Public Class JobTests

    ''' <summary>
    ''' Checks the state at start, before any input: the camera and lens tables are filled, and the
    ''' camera picker, its type buttons and both lists begin off or empty.
    ''' </summary>
    <Fact>
    Public Sub Job1_StartShowsTheWindowWithTablesFilledAndPickerOff()
        Using form As FrmMain = ShowMain()
            Assert.Equal("LensCalculater", form.Text)
            Assert.Equal(New System.Drawing.Size(521, 272), form.Image1.Image.Size)
            Assert.Equal(16, form.Icon.Width)
            Assert.Equal("WV-CL930", ST_cameraData(34).strCameraCode)
            Assert.All(ST_cameraData, Sub(camera) Assert.NotNull(camera.strType))
            Assert.Equal("WV-LZ80/2", ST_lensData(10).strLensCode)
            Assert.False(form.FraCameraSlect.Enabled)
            Assert.False(form.OptCameraType(0).Enabled)
            Assert.Empty(form.LstCamera.Items)
            Assert.Empty(form.LstLens.Items)
        End Using
    End Sub

    <Fact>
    Public Sub Job2_IlluminationAtAnotherFNumber()
        Using form As FrmMain = ShowMain()
            Type(form.Txtillumination_M0, "10")
            Type(form.Txt_F0, "4")
            ' With the second F box still empty, the result reads NULL rather than a number.
            Assert.Equal("NULL", form.Txtillumination_M1.Text)
            Type(form.Txt_F1, "8")
            ' 10 at F4 becomes 40.00 at F8, which is 10 times the square of 8 over 4.
            Assert.Equal("40.00", form.Txtillumination_M1.Text)
            LeaveALonePoint(form.Txt_F1)
            ' A lone point is no number, so the result falls back to NULL as it does for an empty
            ' box.
            Assert.Equal("NULL", form.Txtillumination_M1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Job3_FocalLengthFromWidthAndDistance()
        Using form As FrmMain = ShowMain()
            Type(form.TxtWandL_W, "4.8")
            Type(form.TxtWandL_L, "10")
            ' The height follows the width at four to three, so 4.8 gives 3.6.
            Assert.Equal("3.6", form.TxtWandL_H.Text)
            ' The three rows give 7.5, 10.0 and 13.3. Each is the row's sensor width (3.6, 4.8 and
            ' 6.4, as the angle test shows) times 10 over 4.8.
            Assert.Equal("7.5", form.lbl_f_4(1).Text)
            Assert.Equal("10.0", form.lbl_f_3(1).Text)
            Assert.Equal("13.3", form.lbl_f_2(1).Text)
            LeaveALonePoint(form.TxtWandL_L)
            ' Here a box left with a lone point gives 0.0, whereas the angle table shows a bare 0.
            Assert.Equal("0.0", form.lbl_f_3(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Job4_DistanceFromFocalLengthAndWidth()
        Using form As FrmMain = ShowMain()
            Type(form.Txt_L_f, "4.8")
            Type(form.Txt_L_W, "10")
            ' Width 10 gives height 7.5 at four to three. Then 13.3, 10.0 and 7.5 are 4.8 times 10
            ' over the sensor widths 3.6, 4.8 and 6.4.
            Assert.Equal("7.5", form.Txt_L_H.Text)
            Assert.Equal("13.3", form.lbl_L_4(1).Text)
            Assert.Equal("10.0", form.Lbl_L3(1).Text)
            Assert.Equal("7.5", form.lbl_L_2(1).Text)
            LeaveALonePoint(form.Txt_L_W)
            Assert.Equal("0.0", form.Lbl_L3(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Job5_FieldOfViewAndAngles()
        Using form As FrmMain = ShowMain()
            Type(form.Txt_ang_f, "8")
            ' With only the focal length typed, the distance is 0, so every label reads 0 without
            ' the one-decimal format.
            Assert.Equal("0", form.Lbl_angle_3(1).Text)
            Type(form.Txt_ang_L, "1000")
            Dim row = Enumerable.Range(1, 6).Select(Function(i) form.Lbl_angle_3(CShort(i)).Text)
            ' At f 8 and L 1000, the middle sensor's 4.8 x 3.6 size and 6.0 diagonal give 600, 450
            ' and 750. The angles 33.4, 25.4 and 41.1 are twice the arctangent of half each length
            ' over 1000.
            Assert.Equal({"600.0", "450.0", "750.0", "33.4", "25.4", "41.1"}, row)
            Assert.Equal("450.0", form.Lbl_angle_4(1).Text)
            Assert.Equal("800.0", form.Lbl_angle_2(1).Text)
            LeaveALonePoint(form.Txt_ang_f)
            ' The lone point sets the focal length to 0, which zeroes every row again.
            Assert.Equal("0", form.Lbl_angle_3(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Job6_PickingACameraShowsItsDataAndKeepsOnlyItsSensor()
        Using form As FrmMain = ShowMain()
            Type(form.Txt_ang_L, "1000")
            Click(form.ChkCameraSelect)
            Assert.True(form.FraCameraSlect.Enabled)
            Click(form.OptCameraType(2))
            Assert.Equal(8, form.LstCamera.Items.Count)
            form.LstCamera.SelectedItem = "WV-CS570"
            Assert.EndsWith(":1/4", form.Lblccd.Text)
            Assert.Equal("/最小焦距[mm]:3.8", form.Lblfmin.Text)
            Assert.Equal("/最大焦距[mm]:114.0", form.Lblfmax.Text)
            Assert.EndsWith(":752", form.LblPic_a.Text)
            ' Picking the camera writes its minimum focal length into both focal boxes, and that
            ' recalculates the tables.
            Assert.Equal("3.8", form.Txt_ang_f.Text)
            Assert.Equal("3.8", form.Txt_L_f.Text)
            ' Row 4 gives 947.4 from 3.6 over 3.8 times 1000. Row 3 keeps the 0 written while the
            ' focal length was empty, because with a camera chosen only its sensor's row is
            ' refreshed and the other rows are disabled.
            Assert.Equal("947.4", form.Lbl_angle_4(1).Text)
            Assert.Equal("0", form.Lbl_angle_3(1).Text)
            Assert.False(form.Lbl_angle_3(1).Enabled)
            Assert.False(form.lbl_f_2(1).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Job7_TypingIsCheckedAndAnFOutOfRangeWarns()
        Using form As FrmMain = ShowMain()
            Type(form.Txt_F0, "1a2.3.45")
            Assert.Equal("12.3", form.Txt_F0.Text)

            PickCamera(form, 2, "WV-CS570")
            form.Txt_ang_f.Text = ""
            ' The first key on an empty box is never range tested, and 12 lies within 3.8 to 114,
            ' so no message appears.
            Assert.Equal(0, MessageBoxesDuring(Sub() Type(form.Txt_ang_f, "12")))
            ' 120 exceeds the maximum of 114 and warns once, yet the key is still accepted.
            Assert.Equal(1, MessageBoxesDuring(Sub() Type(form.Txt_ang_f, "0")))
            ' As on entering the box, the whole text is selected and the key replaces it.
            form.Txt_ang_f.SelectAll()
            ' Less the selection, the text is empty, so the range check returns before comparing.
            Assert.Equal(0, MessageBoxesDuring(Sub() Type(form.Txt_ang_f, "5")))
            form.Txt_L_f.Text = ""
            ' The 2 goes in unchecked on the empty box. Then "2." reads as 2, which is below the
            ' minimum of 3.8.
            Assert.Equal(1, MessageBoxesDuring(Sub() Type(form.Txt_L_f, "2.")))
        End Using
    End Sub

End Class
