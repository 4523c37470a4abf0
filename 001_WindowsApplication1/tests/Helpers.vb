Imports System.Reflection

''' <summary>
''' Drives Form1 as a user would: the default instance the program starts, shown, with its
''' message boxes answered.
''' </summary>
Module Helpers
    ''' <summary>A fresh, shown default instance of Form1 (the program's start form).</summary>
    Function ShownForm1() As WindowsApplication1.Form1
        WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
        Dim f = WindowsApplication1.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs the action, closes each message box it opens, and returns their captions.</summary>
    Function MessageBoxCaptions(action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        If box.GetType().Name = "MessageBoxForm" Then
                                            captions.Add(box.Text)
                                            box.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return captions
    End Function

    ''' <summary>Raises a control's event (DoubleClick, Click ...) through its protected On method.</summary>
    Sub Raise(target As Object, eventName As String)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
