Module MsgBoxCaption
    ''' <summary>
    ''' Runs act and returns the caption of the message box it opens, closing the box;
    ''' Nothing when no box opens.
    ''' </summary>
    Function CaptionOf(act As Action) As String
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim caption As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not before.Contains(f))
                    If box IsNot Nothing Then
                        caption = box.Text
                        box.Close()
                    End If
                End Sub
            timer.Start()
            act()
        End Using
        Return caption
    End Function
End Module
