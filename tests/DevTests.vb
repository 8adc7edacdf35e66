''' <summary>
''' Checks that the handler behind Button28 turns the curve imported into trace 1 into tab-separated
''' text in TextBox55, one line per point: the TextBox56 label, the TextBox60 value, frequency,
''' level and phase.
''' </summary>
Public Class DevTests

    <Fact>
    Public Sub Generar_writes_curve_1_with_model_and_real_angle()
        Using form = ShownForm()
            Import(form, "Sat-Live txt", 1, "100.0 -3.0 45.0" & vbLf & "400.0 -1.0 -30.0" & vbLf)
            form.TextBox56.Text = "BOX"
            form.TextBox57.Text = "3"

            ' Panel76 stays hidden, so its button is not clickable: its handler is called.
            GetType(CURVA).GetMethod("Button28_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {form.Button28, EventArgs.Empty})

            Assert.Equal("15", form.TextBox60.Text)
            ' Splitting on both line endings and dropping empty entries leaves exactly one entry
            ' per point.
            Dim lines = form.TextBox55.Text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal({"BOX" & vbTab & "15" & vbTab & "100" & vbTab & "-3" & vbTab & "45",
                          "BOX" & vbTab & "15" & vbTab & "400" & vbTab & "-1" & vbTab & "-30"}, lines)
        End Using
    End Sub

End Class
