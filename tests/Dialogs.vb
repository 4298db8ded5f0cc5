''' <summary>
''' Closes the modal dialogs (MsgBox and the like) that an action opens, and gives back their captions.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' The forms open before the action are recorded, so only dialogs the action opens are handled;
    ''' each new visible modal form has its caption kept, its DialogResult set to answer, and is
    ''' closed in the tick itself.
    ''' </summary>
    Public Function CloseDialogsDuring(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim captions As New List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) AndAlso f.Modal AndAlso f.Visible Then
                                           captions.Add(f.Text)
                                           f.DialogResult = answer
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return captions
    End Function

End Module
