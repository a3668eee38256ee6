''' <summary>
''' Test helpers: shows a form as a user would see it, and answers the message boxes that a job
''' shows, keeping their texts.
''' </summary>
Module UI
    Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Clicks a tool strip button with the mouse, through its strip, as a user would: Mono's
    ''' PerformClick skips the strip's ItemClicked event.
    ''' </summary>
    Sub Click(item As ToolStripItem)
        Dim center = New Drawing.Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, center.X, center.Y, 0)
        For Each name In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item.Owner, {args})
        Next
    End Sub

    ''' <summary>Runs the action; each message box it opens is read and closed.</summary>
    Function MessagesWhile(action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        messages.Add(CStr(field.GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function
End Module
