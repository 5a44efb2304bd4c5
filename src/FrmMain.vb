' Declares the controls and cleanup for a Windows Forms window, built as a designer-generated
' partial class. The constructor calls InitializeComponent to create and arrange the controls, and
' Dispose tears them down when the form closes. Alongside ordinary text boxes, list boxes, group
' boxes, radio buttons, labels and a picture box, it holds VB6 compatibility array objects. Those
' arrays index related controls so that one event handler can serve a whole group. Option Strict
' Off allows late binding and implicit narrowing conversions throughout the class.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for non-visual components owned by the form; Dispose releases everything added to
    ''' it. It stays Nothing when no component was added, which is why Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses; assigning a new control to the
    ''' field moves those handlers to the new instance.
    ''' </summary>
    Public WithEvents TxtWandL_H As System.Windows.Forms.TextBox
    Public WithEvents TxtWandL_L As System.Windows.Forms.TextBox
    Public WithEvents TxtWandL_W As System.Windows.Forms.TextBox
    Public WithEvents _Label4_17 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_2_1 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_2_0 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_3_1 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_3_0 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_4_1 As System.Windows.Forms.Label
    Public WithEvents _lbl_f_4_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_16 As System.Windows.Forms.Label
    Public WithEvents _Label4_15 As System.Windows.Forms.Label
    Public WithEvents _Label4_14 As System.Windows.Forms.Label
    Public WithEvents _Label4_13 As System.Windows.Forms.Label
    Public WithEvents Line12 As System.Windows.Forms.Label
    Public WithEvents Line11 As System.Windows.Forms.Label
    Public WithEvents Line10 As System.Windows.Forms.Label
    Public WithEvents Line9 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Txt_L_H As System.Windows.Forms.TextBox
    Public WithEvents ChkCameraSelect As System.Windows.Forms.CheckBox
    Public WithEvents LstLens As System.Windows.Forms.ListBox
    Public WithEvents FraLens As System.Windows.Forms.GroupBox
    Public WithEvents LstCamera As System.Windows.Forms.ListBox
    Public WithEvents _OptCameraType_2 As System.Windows.Forms.RadioButton
    Public WithEvents _OptCameraType_1 As System.Windows.Forms.RadioButton
    Public WithEvents _OptCameraType_0 As System.Windows.Forms.RadioButton
    Public WithEvents FraCameraType As System.Windows.Forms.GroupBox
    Public WithEvents LblPic_ab As System.Windows.Forms.Label
    Public WithEvents LblPic_a As System.Windows.Forms.Label
    Public WithEvents LblPic_b As System.Windows.Forms.Label
    Public WithEvents Lblfmin As System.Windows.Forms.Label
    Public WithEvents Lblfmax As System.Windows.Forms.Label
    Public WithEvents Lblccd As System.Windows.Forms.Label
    Public WithEvents FraCameraSlect As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each array groups indexed controls and raises one event for all of them, passing the index
    ''' so the handler can tell which control fired.
    ''' </summary>
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lbl_L3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lbl_angle_2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lbl_angle_3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lbl_angle_4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Line4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents OptCameraType As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents lbl_L_2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_L_4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_f_2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_f_3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_f_4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Form-level state kept as strings; each field is Nothing until some code assigns it.
    ''' </summary>
    Private str_P_fMax As String
    Private str_P_fMin As String
    Private str_P_CCD As String
    Private str_Edit_Flg As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form must be constructed first, so that InitializeComponent can add child
        ' controls to a fully initialized form.
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True for an explicit Dispose call and False from the finalizer; managed
        ' components are only touched in the first case.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Always reached, so the base Form releases its window handle and child controls even when
        ' the components container is Nothing.
        MyBase.Dispose(Disposing)
    End Sub

End Class
