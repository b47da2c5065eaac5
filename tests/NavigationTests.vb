''' <summary>
''' Starts the program the way its startup does, then walks every screen's buttons there and back.
''' After each press only the visible open forms are recorded, so hidden forms drop out and each
''' step names one screen.
''' </summary>
Public Class NavigationTests

    <Fact>
    Public Sub StartOpensForm2AndEveryScreenLeadsOnAndBack()
        Screens.Run(Sub()
                        Dim application As New WindowsApplication6.My.MyApplication()
                        ' OnCreateMainForm is protected, so it is called by reflection, and
                        ' MainForm must then be the default Form2 instance.
                        application.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(application, Nothing)
                        Dim form2 = Forms.Form2
                        Assert.Same(form2, application.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(application))
                        form2.Show()
                        Dim path As New List(Of String)
                        For Each button In {form2.Button1, Forms.Form4.Button5, form2.Button2, Forms.Form3.Button1, Forms.Form5.Button1, Forms.Form3.Button2}
                            Press(button)
                            path.Add(String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name)))
                        Next
                        Assert.Equal({"Form4", "Form2", "Form3", "Form5", "Form3", "Form2"}, path)
                    End Sub)
    End Sub
End Class
