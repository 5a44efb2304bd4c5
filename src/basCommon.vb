' Holds fixed reference tables of camera and lens models, plus shared helpers for numeric TextBox
' input and rounding. SubInitCameraData and SubInitLensData fill the module-level arrays
' ST_cameraData and ST_lensData with hard-coded rows. Because the arrays are shared state, these
' subs must run before any code reads them. SubWriteNumCheck judges one key press for a numeric
' TextBox and reports its decision by rewriting the ByRef key code, while SubCheckStrNum trims the
' finished text to a length limit. ToHalfAdjust rounds a Double half away from zero to a chosen
' number of decimal places.
Option Strict Off
Option Explicit On 

Module basCommon

    ''' <summary>
    ''' One row of the camera table, filled only by SubInitCameraData. F values are kept as text
    ''' such as "3.8", so readers must convert them before doing arithmetic. Many BOX rows hold "0"
    ''' in both F fields, while every DOME and PTZ row holds nonzero values. A camera code can
    ''' appear twice with different values: "WV-CP480" is at indices 1 and 3, and "WV-CZ352" is at 0
    ''' as BOX and at 29 as DOME. The code alone therefore does not pick out one row. As an example
    ''' of strPixles_ab, 752 × 582 = 437,664, which is "0.44" as millions to two places.
    ''' </summary>
    Public Structure CAMERA_INFO
        'カメラ型式
        Dim strCameraCode As String
        'カメラタイプ
        Dim strType As String
        'CCD
        Dim intCCD As Short
        'F値（ミニマム）
        Dim strF_min As String
        'F値（マキシマム）
        Dim strF_max As String
        '画素数a
        Dim intPixles_a As Short
        '画素数b
        Dim intPixles_b As Short
        '画素数（a/b）
        Dim strPixles_ab As String

    End Structure
    ''' <summary>
    ''' One row of the lens table, filled by SubInitLensData. Like the camera rows, the F values are
    ''' text and the intCCD field is a small Short.
    ''' </summary>
    Public Structure LENS_INFO
        'レンズ型式
        Dim strLensCode As String
        'レンズタイプ
        Dim intCCD As Short
        'F値（ミニマム）
        Dim strF_min As String
        'F値（マキシマム）
        Dim strF_max As String


    End Structure


    ''' <summary>
    ''' An upper bound of 34 gives 35 elements, indices 0 to 34. The table sub writes fixed indices,
    ''' so a new model needs this bound raised. Before SubInitCameraData runs, and at any index it
    ''' does not assign, elements hold Nothing strings and zero numbers.
    ''' </summary>
    Public ST_cameraData(34) As CAMERA_INFO
    ''' <summary>
    ''' An upper bound of 10 gives 11 elements, indices 0 to 10, and SubInitLensData assigns every
    ''' one of them. A new lens needs this bound raised together with a new fixed index in that sub.
    ''' </summary>
    Public ST_lensData(10) As LENS_INFO


    'レンズデータのテーブルを作成
    Public Sub SubInitLensData()
        'レンズマスタデータの定義（型式/レンズタイプ/F値min/F値max）

        'WV-LA9C3B
        ST_lensData(0).strLensCode = "WV-LA9C3B"
        ' Rows are written at fixed indices with no counter, so calling the sub again rewrites the
        ' same values rather than appending rows.
        ST_lensData(0).intCCD = 3
        ST_lensData(0).strF_min = "9.0"
        ' The first three lenses have equal minimum and maximum, while the zoom rows further down
        ' differ.
        ST_lensData(0).strF_max = "9.0"

        'WV-LA4R5C3B
        ST_lensData(1).strLensCode = "WV-LA4R5C3B"
        ST_lensData(1).intCCD = 3
        ST_lensData(1).strF_min = "4.5"
        ST_lensData(1).strF_max = "4.5"

        'WV-LA2R8C3B
        ST_lensData(2).strLensCode = "WV-LA2R8C3B"
        ST_lensData(2).intCCD = 3
        ST_lensData(2).strF_min = "2.8"
        ST_lensData(2).strF_max = "2.8"

        'WV-LZA61/2S
        ST_lensData(3).strLensCode = "WV-LZA61/2S"
        ST_lensData(3).intCCD = 3
        ST_lensData(3).strF_min = "3.8"
        ST_lensData(3).strF_max = "8.0"

        'WV-LZA62/2
        ST_lensData(4).strLensCode = "WV-LZA62/2"
        ST_lensData(4).intCCD = 3
        ST_lensData(4).strF_min = "2.8"
        ST_lensData(4).strF_max = "6.0"

        'WV-LZ61/15
        ST_lensData(5).strLensCode = "WV-LZ61/15"
        ST_lensData(5).intCCD = 3
        ST_lensData(5).strF_min = "6.0"
        ST_lensData(5).strF_max = "90.0"

        'WV-LZ62/8S
        ST_lensData(6).strLensCode = "WV-LZ62/8S"
        ST_lensData(6).intCCD = 3
        ST_lensData(6).strF_min = "5.0"
        ' These values are strings, so comparing them as text misorders them: "40.0" sorts before
        ' "5.0" although 40 is larger. Convert to a number before any range test.
        ST_lensData(6).strF_max = "40.0"

        'WV-LZF61/2
        ST_lensData(7).strLensCode = "WV-LZF61/2"
        ST_lensData(7).intCCD = 3
        ST_lensData(7).strF_min = "3.8"
        ST_lensData(7).strF_max = "8.0"

        'WV-LZ81/6
        ST_lensData(8).strLensCode = "WV-LZ81/6"
        ' The last three lenses carry 2 in intCCD where the earlier rows carry 3. Code that
        ' matches lenses to cameras by this field will treat the two groups differently.
        ST_lensData(8).intCCD = 2
        ST_lensData(8).strF_min = "8.5"
        ST_lensData(8).strF_max = "51.0"

        'WV-LZ81/10
        ST_lensData(9).strLensCode = "WV-LZ81/10"
        ST_lensData(9).intCCD = 2
        ST_lensData(9).strF_min = "8.0"
        ST_lensData(9).strF_max = "80.0"

        'WV-LZ80/2
        ST_lensData(10).strLensCode = "WV-LZ80/2"
        ST_lensData(10).intCCD = 2
        ST_lensData(10).strF_min = "6.0"
        ST_lensData(10).strF_max = "12.0"

    End Sub

    'カメラデータのテーブルを作成
    Public Sub SubInitCameraData()

        'カメラマスタデータの定義（型式/タイプ/CCD/F値min/F値max/画素数a/画素数b）

        '1 WV-CZ352
        ST_cameraData(0).strCameraCode = "WV-CZ352" : ST_cameraData(0).strType = "BOX" : ST_cameraData(0).intCCD = 4 : ST_cameraData(0).strF_min = "3.8" : ST_cameraData(0).strF_max = "83.4" : ST_cameraData(0).intPixles_a = 752 : ST_cameraData(0).intPixles_b = 582 : ST_cameraData(0).strPixles_ab = "0.44"
        '2 WV-CP480
        ST_cameraData(1).strCameraCode = "WV-CP480" : ST_cameraData(1).strType = "BOX" : ST_cameraData(1).intCCD = 3 : ST_cameraData(1).strF_min = "0" : ST_cameraData(1).strF_max = "0" : ST_cameraData(1).intPixles_a = 752 : ST_cameraData(1).intPixles_b = 582 : ST_cameraData(1).strPixles_ab = "0.44"
        '3 WV-CP470
        ST_cameraData(2).strCameraCode = "WV-CP470" : ST_cameraData(2).strType = "BOX" : ST_cameraData(2).intCCD = 3 : ST_cameraData(2).strF_min = "0" : ST_cameraData(2).strF_max = "0" : ST_cameraData(2).intPixles_a = 752 : ST_cameraData(2).intPixles_b = 582 : ST_cameraData(2).strPixles_ab = "0.44"
        '4 WV-CP480
        ST_cameraData(3).strCameraCode = "WV-CP480" : ST_cameraData(3).strType = "BOX" : ST_cameraData(3).intCCD = 3 : ST_cameraData(3).strF_min = "0" : ST_cameraData(3).strF_max = "0" : ST_cameraData(3).intPixles_a = 752 : ST_cameraData(3).intPixles_b = 582 : ST_cameraData(3).strPixles_ab = "0.44"
        '5 WV-CP480L
        ST_cameraData(4).strCameraCode = "WV-CP480L" : ST_cameraData(4).strType = "BOX" : ST_cameraData(4).intCCD = 3 : ST_cameraData(4).strF_min = "0" : ST_cameraData(4).strF_max = "0" : ST_cameraData(4).intPixles_a = 752 : ST_cameraData(4).intPixles_b = 582 : ST_cameraData(4).strPixles_ab = "0.44"
        '6 WV-CP280
        ST_cameraData(5).strCameraCode = "WV-CP280" : ST_cameraData(5).strType = "BOX" : ST_cameraData(5).intCCD = 3 : ST_cameraData(5).strF_min = "0" : ST_cameraData(5).strF_max = "0" : ST_cameraData(5).intPixles_a = 752 : ST_cameraData(5).intPixles_b = 582 : ST_cameraData(5).strPixles_ab = "0.44"
        '7 WV-CP250
        ST_cameraData(6).strCameraCode = "WV-CP250" : ST_cameraData(6).strType = "BOX" : ST_cameraData(6).intCCD = 3 : ST_cameraData(6).strF_min = "0" : ST_cameraData(6).strF_max = "0" : ST_cameraData(6).intPixles_a = 752 : ST_cameraData(6).intPixles_b = 582 : ST_cameraData(6).strPixles_ab = "0.44"
        '8 WV-CW370
        ST_cameraData(7).strCameraCode = "WV-CW370" : ST_cameraData(7).strType = "BOX" : ST_cameraData(7).intCCD = 3 : ST_cameraData(7).strF_min = "5.0" : ST_cameraData(7).strF_max = "40.0" : ST_cameraData(7).intPixles_a = 752 : ST_cameraData(7).intPixles_b = 582 : ST_cameraData(7).strPixles_ab = "0.44"
        '9 WV-CL270
        ST_cameraData(8).strCameraCode = "WV-CL270" : ST_cameraData(8).strType = "BOX" : ST_cameraData(8).intCCD = 2 : ST_cameraData(8).strF_min = "0" : ST_cameraData(8).strF_max = "0" : ST_cameraData(8).intPixles_a = 752 : ST_cameraData(8).intPixles_b = 582 : ST_cameraData(8).strPixles_ab = "0.44"
        '10 WV-CL920A
        ST_cameraData(9).strCameraCode = "WV-CL920A" : ST_cameraData(9).strType = "BOX" : ST_cameraData(9).intCCD = 2 : ST_cameraData(9).strF_min = "0" : ST_cameraData(9).strF_max = "0" : ST_cameraData(9).intPixles_a = 752 : ST_cameraData(9).intPixles_b = 582 : ST_cameraData(9).strPixles_ab = "0.44"
        '11 WV-BP330
        ST_cameraData(10).strCameraCode = "WV-BP330" : ST_cameraData(10).strType = "BOX" : ST_cameraData(10).intCCD = 3 : ST_cameraData(10).strF_min = "0" : ST_cameraData(10).strF_max = "0" : ST_cameraData(10).intPixles_a = 752 : ST_cameraData(10).intPixles_b = 582 : ST_cameraData(10).strPixles_ab = "0.45"
        '12 WV-NP1000 full scan
        ST_cameraData(11).strCameraCode = "WV-NP1000 full scan" : ST_cameraData(11).strType = "BOX" : ST_cameraData(11).intCCD = 3 : ST_cameraData(11).strF_min = "0" : ST_cameraData(11).strF_max = "0" : ST_cameraData(11).intPixles_a = 1296 : ST_cameraData(11).intPixles_b = 966 : ST_cameraData(11).strPixles_ab = "1.25"
        '13 WV-NP1000 partial scan
        ST_cameraData(12).strCameraCode = "WV-NP1000 partial scan" : ST_cameraData(12).strType = "BOX" : ST_cameraData(12).intCCD = 3 : ST_cameraData(12).strF_min = "0" : ST_cameraData(12).strF_max = "0" : ST_cameraData(12).intPixles_a = 960 : ST_cameraData(12).intPixles_b = 720 : ST_cameraData(12).strPixles_ab = "0.69"
        '14 WV-NP240
        ST_cameraData(13).strCameraCode = "WV-NP240" : ST_cameraData(13).strType = "BOX" : ST_cameraData(13).intCCD = 3 : ST_cameraData(13).strF_min = "0" : ST_cameraData(13).strF_max = "0" : ST_cameraData(13).intPixles_a = 659 : ST_cameraData(13).intPixles_b = 494 : ST_cameraData(13).strPixles_ab = "0.33"
        '15 WV-NP472
        ST_cameraData(14).strCameraCode = "WV-NP472" : ST_cameraData(14).strType = "BOX" : ST_cameraData(14).intCCD = 3 : ST_cameraData(14).strF_min = "0" : ST_cameraData(14).strF_max = "0" : ST_cameraData(14).intPixles_a = 753 : ST_cameraData(14).intPixles_b = 582 : ST_cameraData(14).strPixles_ab = "0.44"
        '16 WV-CW480
        ST_cameraData(15).strCameraCode = "WV-CW480" : ST_cameraData(15).strType = "DOME" : ST_cameraData(15).intCCD = 3 : ST_cameraData(15).strF_min = "3.8" : ST_cameraData(15).strF_max = "8.0" : ST_cameraData(15).intPixles_a = 752 : ST_cameraData(15).intPixles_b = 582 : ST_cameraData(15).strPixles_ab = "0.44"
        '17 WV-CW240
        ST_cameraData(16).strCameraCode = "WV-CW240" : ST_cameraData(16).strType = "DOME" : ST_cameraData(16).intCCD = 3 : ST_cameraData(16).strF_min = "3.8" : ST_cameraData(16).strF_max = "8.0" : ST_cameraData(16).intPixles_a = 752 : ST_cameraData(16).intPixles_b = 582 : ST_cameraData(16).strPixles_ab = "0.44"
        '18 WV-CF294
        ST_cameraData(17).strCameraCode = "WV-CF294" : ST_cameraData(17).strType = "DOME" : ST_cameraData(17).intCCD = 4 : ST_cameraData(17).strF_min = "2.8" : ST_cameraData(17).strF_max = "10.0" : ST_cameraData(17).intPixles_a = 752 : ST_cameraData(17).intPixles_b = 582 : ST_cameraData(17).strPixles_ab = "0.44"
        '19 WV-CF284
        ST_cameraData(18).strCameraCode = "WV-CF284" : ST_cameraData(18).strType = "DOME" : ST_cameraData(18).intCCD = 4 : ST_cameraData(18).strF_min = "2.8" : ST_cameraData(18).strF_max = "6.0" : ST_cameraData(18).intPixles_a = 752 : ST_cameraData(18).intPixles_b = 582 : ST_cameraData(18).strPixles_ab = "0.44"
        '20 WV-NW480S
        ST_cameraData(19).strCameraCode = "WV-NW480S" : ST_cameraData(19).strType = "DOME" : ST_cameraData(19).intCCD = 3 : ST_cameraData(19).strF_min = "3.8" : ST_cameraData(19).strF_max = "8.0" : ST_cameraData(19).intPixles_a = 768 : ST_cameraData(19).intPixles_b = 494 : ST_cameraData(19).strPixles_ab = "0.38"
        '21 WV-NF284
        ST_cameraData(20).strCameraCode = "WV-NF284" : ST_cameraData(20).strType = "DOME" : ST_cameraData(20).intCCD = 4 : ST_cameraData(20).strF_min = "2.8" : ST_cameraData(20).strF_max = "10.0" : ST_cameraData(20).intPixles_a = 659 : ST_cameraData(20).intPixles_b = 494 : ST_cameraData(20).strPixles_ab = "0.33"

        '22 WV-CW970
        ST_cameraData(21).strCameraCode = "WV-CW970" : ST_cameraData(21).strType = "PTZ" : ST_cameraData(21).intCCD = 4 : ST_cameraData(21).strF_min = "3.8" : ST_cameraData(21).strF_max = "114.0" : ST_cameraData(21).intPixles_a = 752 : ST_cameraData(21).intPixles_b = 582 : ST_cameraData(21).strPixles_ab = "0.44"
        '23 WV-CW960(CW960A/B/AH/BH)
        ST_cameraData(22).strCameraCode = "WV-CW960" : ST_cameraData(22).strType = "PTZ" : ST_cameraData(22).intCCD = 4 : ST_cameraData(22).strF_min = "3.8" : ST_cameraData(22).strF_max = "114.0" : ST_cameraData(22).intPixles_a = 752 : ST_cameraData(22).intPixles_b = 582 : ST_cameraData(22).strPixles_ab = "0.44"
        '24 WV-CS950(CS950A/B/AH/BH)
        ST_cameraData(23).strCameraCode = "WV-CS950" : ST_cameraData(23).strType = "PTZ" : ST_cameraData(23).intCCD = 4 : ST_cameraData(23).strF_min = "3.8" : ST_cameraData(23).strF_max = "114.0" : ST_cameraData(23).intPixles_a = 752 : ST_cameraData(23).intPixles_b = 582 : ST_cameraData(23).strPixles_ab = "0.44"
        '25 WV-CS570
        ST_cameraData(24).strCameraCode = "WV-CS570" : ST_cameraData(24).strType = "PTZ" : ST_cameraData(24).intCCD = 4 : ST_cameraData(24).strF_min = "3.8" : ST_cameraData(24).strF_max = "114.0" : ST_cameraData(24).intPixles_a = 752 : ST_cameraData(24).intPixles_b = 582 : ST_cameraData(24).strPixles_ab = "0.44"
        '26 WV-NS202A
        ST_cameraData(25).strCameraCode = "WV-NS202A" : ST_cameraData(25).strType = "PTZ" : ST_cameraData(25).intCCD = 4 : ST_cameraData(25).strF_min = "3.8" : ST_cameraData(25).strF_max = "83.4" : ST_cameraData(25).intPixles_a = 768 : ST_cameraData(25).intPixles_b = 494 : ST_cameraData(25).strPixles_ab = "0.38"
        '27 WV-NS950
        ST_cameraData(26).strCameraCode = "WV-NS950" : ST_cameraData(26).strType = "PTZ" : ST_cameraData(26).intCCD = 4 : ST_cameraData(26).strF_min = "3.8" : ST_cameraData(26).strF_max = "114.0" : ST_cameraData(26).intPixles_a = 768 : ST_cameraData(26).intPixles_b = 494 : ST_cameraData(26).strPixles_ab = "0.38"
        '28 WV-NW960
        ST_cameraData(27).strCameraCode = "WV-NW960" : ST_cameraData(27).strType = "PTZ" : ST_cameraData(27).intCCD = 4 : ST_cameraData(27).strF_min = "3.8" : ST_cameraData(27).strF_max = "114.0" : ST_cameraData(27).intPixles_a = 768 : ST_cameraData(27).intPixles_b = 494 : ST_cameraData(27).strPixles_ab = "0.38"
        '29 WV-NS320
        ST_cameraData(28).strCameraCode = "WV-NS320" : ST_cameraData(28).strType = "PTZ" : ST_cameraData(28).intCCD = 4 : ST_cameraData(28).strF_min = "4.2" : ST_cameraData(28).strF_max = "42.0" : ST_cameraData(28).intPixles_a = 752 : ST_cameraData(28).intPixles_b = 582 : ST_cameraData(28).strPixles_ab = "0.44"
        '30 WV-CZ352
        ST_cameraData(29).strCameraCode = "WV-CZ352" : ST_cameraData(29).strType = "DOME" : ST_cameraData(29).intCCD = 4 : ST_cameraData(29).strF_min = "3.8" : ST_cameraData(29).strF_max = "83.6" : ST_cameraData(29).intPixles_a = 752 : ST_cameraData(29).intPixles_b = 582 : ST_cameraData(29).strPixles_ab = "0.44"
        '31 WV-CZ302
        ST_cameraData(30).strCameraCode = "WV-CZ302" : ST_cameraData(30).strType = "DOME" : ST_cameraData(30).intCCD = 4 : ST_cameraData(30).strF_min = "3.8" : ST_cameraData(30).strF_max = "83.6" : ST_cameraData(30).intPixles_a = 752 : ST_cameraData(30).intPixles_b = 582 : ST_cameraData(30).strPixles_ab = "0.44"
        '32 WV-NF302
        ST_cameraData(31).strCameraCode = "WV-NF302" : ST_cameraData(31).strType = "DOME" : ST_cameraData(31).intCCD = 3 : ST_cameraData(31).strF_min = "2.8" : ST_cameraData(31).strF_max = "10.0" : ST_cameraData(31).intPixles_a = 1296 : ST_cameraData(31).intPixles_b = 976 : ST_cameraData(31).strPixles_ab = "1.26"
        '33 WV-NP304
        ST_cameraData(32).strCameraCode = "WV-NP304" : ST_cameraData(32).strType = "BOX" : ST_cameraData(32).intCCD = 3 : ST_cameraData(32).strF_min = "0" : ST_cameraData(32).strF_max = "0" : ST_cameraData(32).intPixles_a = 1296 : ST_cameraData(32).intPixles_b = 976 : ST_cameraData(32).strPixles_ab = "1.26"
        '34 WV-CW380
        ST_cameraData(33).strCameraCode = "WV-CW380" : ST_cameraData(33).strType = "BOX" : ST_cameraData(33).intCCD = 3 : ST_cameraData(33).strF_min = "5.0" : ST_cameraData(33).strF_max = "40.0" : ST_cameraData(33).intPixles_a = 752 : ST_cameraData(33).intPixles_b = 582 : ST_cameraData(33).strPixles_ab = "0.44"
        '35 WV-CL930
        ST_cameraData(34).strCameraCode = "WV-CL930" : ST_cameraData(34).strType = "BOX" : ST_cameraData(34).intCCD = 2 : ST_cameraData(34).strF_min = "0" : ST_cameraData(34).strF_max = "0" : ST_cameraData(34).intPixles_a = 752 : ST_cameraData(34).intPixles_b = 582 : ST_cameraData(34).strPixles_ab = "0.44"

    End Sub

    ''' <summary>
    ''' Filters one key for a numeric TextBox and reports the result through the ByRef KeyAscii. If
    ''' KeyAscii comes back unchanged, the key is accepted. If it comes back as 0, the key is
    ''' refused. If it comes back as 8, the key has been replaced by the backspace code. Digits, one
    ''' decimal point and backspace are the only keys let through. intUpLimit and Txtobje are passed
    ''' ByRef but are only read here.
    ''' </summary>
    Public Sub SubWriteNumCheck(ByRef KeyAscii As Short, ByRef intUpLimit As Short, ByRef Txtobje As System.Windows.Forms.TextBox)
        ' shtKeyAscii keeps the original key code, because KeyAscii may be rewritten before the
        ' selection check runs.
        Dim shtMatchFind, shtStringLen, shtKeyAscii As Short
        Dim strKey As String
        Dim strTxtobje As String
        '引数keyAscii、txtブルックス
        shtKeyAscii = KeyAscii
        '入力データをkeyascii(2byte)⇒char(1byte)
        strKey = Chr(KeyAscii)
        '引数txtブルックスの長さを確認
        strTxtobje = Txtobje.Text
        ' Len returns Integer, and storing it in a Short compiles only because Option Strict is
        ' Off.
        shtStringLen = Len(strTxtobje)
        '押されたキーにより、引数keyAscii値変更
        If strKey >= "0" And strKey <= "9" Then

        ElseIf strKey = "." Then
            ' InStr gives the 1-based position of the first dot, or 0 when there is none.
            shtMatchFind = InStr(strTxtobje, ".")

            ' A second decimal point is refused. For "12.5", InStr returns 3, so KeyAscii becomes
            ' 0.
            If shtMatchFind > 0 Then KeyAscii = 0
            ' A decimal point typed into empty text is refused, so the text never starts as ".".
            If shtStringLen = 0 And strKey = "." Then KeyAscii = 0
        ElseIf strKey = vbBack Then
            ' Backspace returns straight away with KeyAscii untouched. This skips the selection
            ' and length checks, so the user can still delete text that is already at the limit.
            Exit Sub
        Else
            ' Every other character, including a minus sign or a space, is refused.
            KeyAscii = 0
        End If

        ' When text is selected, the typed key replaces the selection, so the length limit is not
        ' applied in this branch.
        If Txtobje.SelectionLength > 0 And Txtobje.SelectionLength <= shtStringLen Then
            ' The key is rebuilt from the saved original code, not from KeyAscii, which may
            ' already be 0.
            strKey = Chr(shtKeyAscii)

            ' A digit keeps whatever value the first block left in KeyAscii, which for a digit is
            ' its own code, so it is accepted.
            If strKey >= "0" And strKey <= "9" Then

            ElseIf strKey = vbBack Then
                Exit Sub
            Else
                ' With a selection, any key that is not a digit becomes backspace, even a decimal
                ' point that the first block accepted. For example, with "1" selected in the text
                ' "1", pressing "." passes the first block but leaves here as 8. A decimal point
                ' is therefore never typed over a selection.
                KeyAscii = 8
            End If
        Else
            ' With no selection, input stops once the text holds intUpLimit characters. With a
            ' limit of 5, a key is accepted at 4 characters and refused at 5.
            If shtStringLen > (intUpLimit - 1) Then
                ' If intUpLimit is zero or negative, every key that reaches this branch is
                ' refused, because any length is greater than intUpLimit - 1.
                KeyAscii = 0
            End If
        End If

    End Sub
    ''' <summary>
    ''' Acts on the whole current Text after it has changed, unlike SubWriteNumCheck, which judges a
    ''' single key. It only shortens the text and does not check which characters it contains.
    ''' </summary>
    Public Sub SubCheckStrNum(ByRef Txtobje As System.Windows.Forms.TextBox, ByRef intUpLimit As Short)
        Dim StrCheck As String
        Dim intCHLen As Short

        StrCheck = Txtobje.Text
        ' An empty Text gives a length of 0, so no trimming happens unless intUpLimit is zero or
        ' below.
        intCHLen = Len(StrCheck)

        ' A length equal to the limit already triggers trimming, so at most intUpLimit - 1
        ' characters remain. With a limit of 6, "123456" becomes "12345".
        If intCHLen >= intUpLimit Then
            ' Mid counts from position 1. If intUpLimit is zero or negative, the length argument
            ' is negative and Mid throws an ArgumentException instead of trimming.
            Txtobje.Text = Mid(StrCheck, 1, intUpLimit - 1)

        End If

    End Sub


   
    ''' <summary>
    ''' Rounds half away from zero at iDigits decimal places. A negative iDigits rounds to the left
    ''' of the decimal point: with -2, 1250 becomes 12.5 + 0.5 = 13, then 13 / 0.01 = 1300. Zero
    ''' takes the Else branch and returns 0, since Fix(-0.5) is 0.
    ''' </summary>
    Function ToHalfAdjust(ByVal dValue As Double, ByVal iDigits As Short) As Double
        ' dCoef moves the rounding position to the units place. With iDigits = 1 it is 10, and
        ' with iDigits = 0 it is 1.
        Dim dCoef As Double = System.Math.Pow(10, iDigits)

        If dValue > 0 Then
            ' Int floors, which for positive values is the same as cutting off the fraction. For
            ' 1.25 with 1 digit: 12.5 + 0.5 = 13, so the result is 1.3. A decimal that is not
            ' exact in binary can land just under .5 after the multiply, and then it rounds down.
            Return Int(dValue * dCoef + 0.5) / dCoef
        Else
            ' Fix cuts toward zero, so subtracting 0.5 mirrors the positive branch. For -1.25 with
            ' 1 digit: -12.5 - 0.5 = -13, giving -1.3. For -1.24: Fix(-12.9) = -12, giving -1.2.
            Return Fix(dValue * dCoef - 0.5) / dCoef
        End If
    End Function

End Module
