' Helpers for driving the form on the test's own thread, as the program's message loop would.
Friend Module Ui

    ' Pumps the form's messages until the condition holds; False after ten seconds.
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(10)
        While Not condition()
            If Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

    ' Runs the action while a timer calls answer every 50 ms, as the modal window it opens runs.
    Private Sub Answering(ByVal answer As Action, ByVal action As Action)
        Using watch As New Timer With {.Interval = 50}
            AddHandler watch.Tick, Sub() answer()
            watch.Start()
            action()
        End Using
    End Sub

    ' Runs the action and answers the message box that it opens; returns the box's text.
    Function MessageOf(ByVal action As Action) As String
        Dim text As String = Nothing
        Answering(
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.GetType().Name <> "MessageBoxForm" Then Continue For
                    text = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open))
                    open.Close()
                    Exit For
                Next
            End Sub, action)
        Return text
    End Function

    ' Runs the action and answers the file dialog that it opens as a user would: types the file
    ' name and clicks Open or Save, or clicks Cancel where there is no file name.
    Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal fileName As String, ByVal action As Action)
        Dim part = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
        Answering(
            Sub()
                Dim window As Form = CType(part("form"), Form)
                If window Is Nothing OrElse Not window.Visible Then Return
                If fileName Is Nothing Then
                    CType(part("cancelButton"), Button).PerformClick()
                Else
                    CType(part("fileNameComboBox"), ComboBox).Text = fileName
                    CType(part("openSaveButton"), Button).PerformClick()
                End If
            End Sub, action)
    End Sub

    ' The form as My.Application makes it, shown; windows that an earlier test left open go first.
    Function StartForm() As Konfiguration
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
        Dim program As New Global.Kapazitive_Tastatur.My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(Global.Kapazitive_Tastatur.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(program, Nothing)
        Dim form As Konfiguration = CType(GetType(Global.Kapazitive_Tastatur.My.MyApplication).GetProperty("MainForm", flags).GetValue(program), Konfiguration)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

End Module
