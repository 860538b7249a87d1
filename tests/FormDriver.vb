Imports System.Reflection

''' <summary>
''' Drives the program's own default Main form as a user would: window messages for clicks and
''' keys, and a timer that closes the modal boxes a click opens.
''' </summary>
Module FormDriver

    ''' <summary>Shows a fresh default instance of Main, the form the program starts.</summary>
    Function StartMain() As Main
        Cylinder_Buoyancy_Calculator.My.Forms.Main = Nothing
        Dim form As Main = Cylinder_Buoyancy_Calculator.My.Forms.Main
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>A left click in the middle of the control, as the mouse gives it.</summary>
    Sub UserClick(ByVal control As Control)
        Dim point As New IntPtr((control.Height \ 2) << 16 Or (control.Width \ 2))
        Send(control, &H201, New IntPtr(1), point)
        Send(control, &H202, IntPtr.Zero, point)
        Application.DoEvents()
    End Sub

    ''' <summary>Types each character into the box as a key press, through its KeyPress filter.</summary>
    Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        For Each key As Char In text
            Send(box, &H102, New IntPtr(AscW(key)), IntPtr.Zero)
        Next
    End Sub

    Private Sub Send(ByVal control As Control, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr)
        Dim message As Message = Message.Create(control.Handle, msg, wParam, lParam)
        GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {message})
    End Sub

    ''' <summary>Types the inputs into their boxes, the manifold's only when given.</summary>
    Sub EnterInputs(ByVal form As Main, ByVal weight As String, ByVal capacity As String, ByVal startPressure As String,
                    ByVal endPressure As String, ByVal valve As String, Optional ByVal manifold As String = "")
        TypeInto(form.TextBox_CylinderWeight, weight)
        TypeInto(form.TextBox_CylinderCapacity, capacity)
        TypeInto(form.TextBox_StartPressure, startPressure)
        TypeInto(form.TextBox_EndPressure, endPressure)
        TypeInto(form.TextBox_ValveWeight, valve)
        TypeInto(form.TextBox_ManifoldWeight, manifold)
    End Sub

    ''' <summary>
    ''' Clicks and closes the modal box the click opens, after handing it to inspect. Returns the
    ''' box's caption, or Nothing when no box opened.
    ''' </summary>
    Function ClickForBox(ByVal click As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As String
        Dim caption As String = Nothing
        Dim opener As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   If box Is opener Then Exit Sub
                                   timer.Stop()
                                   caption = box.Text
                                   If inspect IsNot Nothing Then inspect(box)
                                   If box.Visible Then box.Close()
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return caption
    End Function

End Module
