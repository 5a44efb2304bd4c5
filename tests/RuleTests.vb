Imports System.Windows.Forms
Imports Xunit

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests

    ''' <summary>
    ''' 1.25 rounds to 1.3 and -1.25 to -1.3, so halves go away from zero, where the default
    ''' banker's rounding of Math.Round would give 1.2.
    ''' </summary>
    <Fact>
    Public Sub ToHalfAdjust_RoundsAHalfAwayFromZero()
        Assert.Equal(1.3, ToHalfAdjust(1.25, 1))
        Assert.Equal(-1.3, ToHalfAdjust(-1.25, 1))
    End Sub

    ''' <summary>
    ''' Each row gives the box text, the selection start and length, the key, and the key code left
    ''' after the check, where 0 means dropped, 53 is the digit 5 and 8 is backspace. A second
    ''' point, a point on an empty box and a letter are dropped. A digit at four characters is
    ''' dropped unless a selection it replaces makes room, and backspace passes even at the limit.
    ''' </summary>
    <Theory>
    <InlineData("1", 1, 0, "5"c, 53)>
    <InlineData("1.2", 3, 0, "."c, 0)>
    <InlineData("", 0, 0, "."c, 0)>
    <InlineData("1", 1, 0, "x"c, 0)>
    <InlineData("1234", 4, 0, "5"c, 0)>
    <InlineData("1234", 0, 2, "5"c, 53)>
    <InlineData("1234", 0, 2, "."c, 8)>
    <InlineData("1234", 4, 0, ChrW(8), 8)>
    Public Sub SubWriteNumCheck_LetsThroughOnlyDigitsAndOnePointWithinTheLimit(text As String, start As Integer, length As Integer, key As Char, expected As Short)
        Using box As New TextBox With {.Text = text}
            box.Select(start, length)
            Dim keyAscii As Short = AscW(key)
            ' The key code is passed by reference, so the result is read back from keyAscii after
            ' the call.
            SubWriteNumCheck(keyAscii, 4, box)
            Assert.Equal(expected, keyAscii)
        End Using
    End Sub

    <Fact>
    Public Sub SubCheckStrNum_TrimsTextThatReachesTheLimit()
        Using box As New TextBox With {.Text = "12345"}
            ' Five characters reach the limit of 5, so the last one is cut off.
            SubCheckStrNum(box, 5)
            Assert.Equal("1234", box.Text)
            ' A second call leaves the four characters unchanged, since they stay under the limit.
            SubCheckStrNum(box, 5)
            Assert.Equal("1234", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Illumination_IsNullWhileTheLuxOrFirstFBoxIsEmpty()
        Using form As FrmMain = ShowMain()
            Type(form.Txtillumination_M0, "10")
            Type(form.Txt_F0, "4")
            Type(form.Txt_F1, "8")
            ' Setting Text fires TextChanged without KeyPress, so the result recomputes from the
            ' emptied lux box.
            form.Txtillumination_M0.Text = ""
            Assert.Equal("NULL", form.Txtillumination_M1.Text)
            Type(form.Txtillumination_M0, "10")
            ' An empty first F box also gives NULL, even though both other boxes hold numbers.
            form.Txt_F0.Text = ""
            Assert.Equal("NULL", form.Txtillumination_M1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypingAHeightFillsTheWidthAtFourToThreeInBothFrames()
        Using form As FrmMain = ShowMain()
            Type(form.TxtWandL_H, "6")
            ' Typing marks the height as last edited, and the width is filled in as 6 times 4 over
            ' 3.
            Assert.Equal("8", form.TxtWandL_W.Text)
            Type(form.Txt_L_H, "6")
            Assert.Equal("8", form.Txt_L_W.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithACameraPicked_OnlyItsSensorIsRefreshed_AndUncheckingRecomputesAll()
        Using form As FrmMain = ShowMain()
            PickCamera(form, 2, "WV-CS570")
            Type(form.Txt_ang_L, "1000")
            Type(form.TxtWandL_W, "4.8")
            Type(form.TxtWandL_L, "10")
            Type(form.Txt_L_W, "10")
            ' With the 1/4 sensor camera at f 3.8, 947.4 is 3.6 over 3.8 times 1000. 7.5 is 3.6
            ' times 10 over 4.8, and 10.6 is 3.8 times 10 over 3.6.
            Assert.Equal("947.4", form.Lbl_angle_4(1).Text)
            Assert.Equal("7.5", form.lbl_f_4(1).Text)
            Assert.Equal("10.6", form.lbl_L_4(1).Text)
            ' Rows of the other sensors keep the 0 they held, since only the picked sensor's row
            ' is refreshed.
            Assert.Equal("0", form.Lbl_angle_3(1).Text)
            Assert.Equal("0", form.lbl_f_3(1).Text)
            Assert.Equal("0", form.Lbl_L3(1).Text)

            Click(form.ChkCameraSelect)
            Assert.False(form.FraCameraSlect.Enabled)
            Assert.Empty(form.LstCamera.Items)
            ' Unchecking clears the picker and recomputes every row with f 3.8 kept. 4.8 over 3.8
            ' times 1000 gives 1263.2, 4.8 times 10 over 4.8 gives 10.0, and 3.8 times 10 over 4.8
            ' gives 7.9.
            Assert.Equal("1263.2", form.Lbl_angle_3(1).Text)
            Assert.Equal("10.0", form.lbl_f_3(1).Text)
            Assert.Equal("7.9", form.Lbl_L3(1).Text)
            Assert.True(form.Lbl_angle_3(1).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ACameraWithoutLens_ListsTheLensesOfItsSensor_AndALensSetsTheRange()
        Using form As FrmMain = ShowMain()
            PickCamera(form, 0, "WV-CL270")
            ' A camera with no lens of its own lists the lenses of its sensor and leaves the focal
            ' boxes empty until one is chosen.
            Assert.Equal({"WV-LZ80/2", "WV-LZ81/10", "WV-LZ81/6"}, form.LstLens.Items.Cast(Of String)())
            Assert.Equal("", form.Txt_ang_f.Text)
            form.LstLens.SelectedItem = "WV-LZ81/10"
            Assert.Equal("/最小焦距[mm]:8.0", form.Lblfmin.Text)
            Assert.Equal("/最大焦距[mm]:80.0", form.Lblfmax.Text)
            ' The lens's minimum focal length of 8.0 goes into both focal boxes.
            Assert.Equal("8.0", form.Txt_ang_f.Text)
            Assert.Equal("8.0", form.Txt_L_f.Text)
            Assert.False(form.Lbl_angle_4(1).Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("WV-NP304")>
    <InlineData("WV-NP1000 full scan")>
    <InlineData("WV-NP1000 partial scan")>
    Public Sub ThreeModelsGetTheirLensPreselected(camera As String)
        Using form As FrmMain = ShowMain()
            ' These cameras get a one-lens list with that lens already selected, so its range and
            ' a focal length of 2.8 are set without a lens click.
            PickCamera(form, 0, camera)
            Assert.Equal({"WV-LZA62/2"}, form.LstLens.Items.Cast(Of String)())
            Assert.Equal(0, form.LstLens.SelectedIndex)
            Assert.Equal("/最大焦距[mm]:6.0", form.Lblfmax.Text)
            Assert.Equal("2.8", form.Txt_ang_f.Text)
            Assert.Equal("2.8", form.Txt_L_f.Text)
        End Using
    End Sub

End Class
