''' <summary>
''' Test helper: answers the modal message boxes and dialogs that a click opens, so that the
''' click returns, and keeps the text of each message box it met.
''' </summary>
Module Modals

    ''' <summary>Runs click; each form that it opens is handed once to answer.</summary>
    Function Answering(ByVal answer As Action(Of Form), ByVal click As Action) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Answered As New HashSet(Of Form)
        Dim Ticker As New Timer With {.Interval = 100}
        AddHandler Ticker.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Not TypeOf f Is Form1 AndAlso f.Visible AndAlso Answered.Add(f) Then
                        ' Mono's message box keeps its text in this field.
                        Dim Text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        Seen.Add(If(Text Is Nothing, f.Text, CStr(Text.GetValue(f))))
                        answer(f)
                    End If
                Next
            End Sub
        Ticker.Start()
        Try
            click()
        Finally
            Ticker.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>Answers by closing the form: OK for a message box, Cancel for a dialog.</summary>
    Sub CloseIt(ByVal f As Form)
        f.Close()
    End Sub

    ''' <summary>Types fileName into a file dialog, then presses Save, or Cancel when save is False.</summary>
    Function TypeIn(ByVal fileName As String, ByVal save As Boolean) As Action(Of Form)
        Return Sub(f)
                   Dim Box As ComboBox = AllControls(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   Box.Text = fileName
                   CType(If(save, f.AcceptButton, f.CancelButton), Button).PerformClick()
               End Sub
    End Function

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) AllControls(c).Concat({c}))
    End Function

End Module
