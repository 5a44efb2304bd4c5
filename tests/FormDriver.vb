Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' One form at a time: the tests drive real windows on one display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives FrmMain as its user does: shown, typed into key by key, clicked.</summary>
Public Module FormDriver
    Private ReadOnly OnKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
    Private ReadOnly OnClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)

    Friend Function ShowMain() As FrmMain
        Dim form As New FrmMain()
        form.Show()
        Return form
    End Function

    ''' <summary>Each key goes through the box's KeyPress handlers; a key they let through is typed at the caret.</summary>
    Friend Sub Type(ByVal box As TextBox, ByVal keys As String)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            OnKeyPress.Invoke(box, New Object() {e})
            If e.Handled Then Continue For
            If e.KeyChar <> ChrW(8) Then
                box.SelectedText = e.KeyChar
            ElseIf box.SelectionLength > 0 Then
                box.SelectedText = ""
            ElseIf box.SelectionStart > 0 Then
                box.Select(box.SelectionStart - 1, 1)
                box.SelectedText = ""
            End If
        Next
    End Sub

    ''' <summary>Types a point after the number, then deletes the number: "8." less its 8 is no number.</summary>
    Friend Sub LeaveALonePoint(ByVal box As TextBox)
        Type(box, ".")
        box.Select(0, box.TextLength - 1)
        Type(box, ChrW(8))
    End Sub

    ''' <summary>A mouse click on a check box or radio button.</summary>
    Friend Sub Click(ByVal control As Control)
        OnClick.Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action and counts the message boxes it brings up, closing each one.</summary>
    Friend Function MessageBoxesDuring(ByVal action As Action) As Integer
        Dim count As Integer = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not TypeOf open Is FrmMain Then
                            count += 1
                            open.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return count
    End Function

    Friend Sub PickCamera(ByVal form As FrmMain, ByVal type As Short, ByVal camera As String)
        Click(form.ChkCameraSelect)
        Click(form.OptCameraType(type))
        form.LstCamera.SelectedItem = camera
    End Sub
End Module
