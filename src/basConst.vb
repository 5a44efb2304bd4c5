''' <summary>
''' Holds shared constants: caption strings, two range-error messages, and width, height and
''' diagonal values for three CCD formats.
''' </summary>
Module basConst
	''' <summary>
	''' Each caption begins with a slash and ends with a colon, padded with spaces after the Chinese
	''' text.
	''' </summary>
	Public Const LBL_CCD As String = "/CCD尺寸        :"
	Public Const LBL_FMIN As String = "/最小焦距[mm]:"
	Public Const LBL_FMAX As String = "/最大焦距[mm]:"
	Public Const LBL_PIXEL_A As String = "/有效像素 a      :"
	Public Const LBL_PIXEL_B As String = "/有效像素 b      :"
	Public Const LBL_PIXEL_AB As String = "/（a*b）/1百万 :"
	Public Const F_MAX_OVER As String = "MAX of F value of the camera has been exceeded. Please rewrite correct num."
	Public Const F_MIN_OVER As String = "MIN of F value of the camera has been exceeded. Please rewrite correct num."

	''' <summary>
	''' Each format has a 4:3 width-to-height ratio, and Dia is the diagonal: sqrt(3.6² + 2.7²) =
	''' 4.5, and likewise 6 for 4.8 by 3.6 and 8 for 6.4 by 4.8.
	''' </summary>
	Public Const CCD4_A As Double = 3.6
	Public Const CCD4_B As Double = 2.7
	Public Const CCD4_Dia As Double = 4.5
	Public Const CCD3_A As Double = 4.8
	Public Const CCD3_B As Double = 3.6
	Public Const CCD3_Dia As Double = 6
	Public Const CCD2_A As Double = 6.4
	Public Const CCD2_B As Double = 4.8
	Public Const CCD2_Dia As Double = 8

End Module
