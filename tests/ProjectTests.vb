''' <summary>
''' Round-trips a project through a .freak file: one form is set up and saved, then a fresh form
''' opens the file and the test compares controls and trace data. Saving and opening both go through
''' the FileOk handlers of SaveFileDialog1 and OpenFileDialog1. A second test covers repeated saves
''' to a path the form already holds.
''' </summary>
Public Class ProjectTests

    <Fact>
    Public Sub A_saved_project_opens_with_its_settings_and_imported_points()
        ' Appending .freak gives a new path, not the empty file that GetTempFileName creates.
        Dim path As String = System.IO.Path.GetTempFileName() & ".freak"
        Using form = ShownForm()
            Import(form, "Custom txt file", 3, "100.0" & vbTab & "-3.0" & vbTab & "45.0" & vbLf & "400.0" & vbTab & "-1.0" & vbTab & "-30.0" & vbLf)
            form.CheckBox47.Checked = True               ' trace 3 LPF
            form.ComboBox70.SelectedIndex = 4
            form.NumericUpDown53.Value = 1000
            form.NumericUpDown55.Value = 1.5D            ' delay
            form.NumericUpDown56.Value = 4               ' gain
            form.ComboBox73.SelectedIndex = 1            ' Inverted
            form.CheckBox48.Checked = True               ' Add to sum
            ' Save (Button25) builds the project text, then its dialog writes it.
            form.guarda_variable_proyecto()
            RaiseFileOk(form.SaveFileDialog1, path)
        End Using

        Using form = ShownForm()
            RaiseFileOk(form.OpenFileDialog1, path)
            ' The project file is closed once it is read.
            File.Open(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()

            ' CheckBox50 is not set before saving, yet it must be checked once the project is
            ' opened.
            Assert.True(form.CheckBox50.Checked)
            Assert.True(form.CheckBox47.Checked)
            Assert.Equal(4, form.ComboBox70.SelectedIndex)
            Assert.Equal(1000D, form.NumericUpDown53.Value)
            Assert.Equal(1.5D, form.NumericUpDown55.Value)
            Assert.Equal(4D, form.NumericUpDown56.Value)
            Assert.Equal(1, form.ComboBox73.SelectedIndex)
            Assert.True(form.CheckBox48.Checked)
            Dim trace = form.respuesta(3)
            Assert.Equal(2, trace.numero_de_frecuencias)
            Assert.Equal(400.0F, trace.frecuencia(2).frecuencia)
            Assert.Equal(-1.0F, trace.frecuencia(2).nivel)
            Assert.Equal(-30.0F, trace.frecuencia(2).angulo_de_fase)
            ' Choosing Inverted in ComboBox73 is expected to come back as a polarity of 180.
            Assert.Equal(180.0F, trace.polaridad)
        End Using
    End Sub

    <Fact>
    Public Sub Saving_again_writes_the_later_state()
        Dim path As String = System.IO.Path.GetTempFileName() & ".freak"
        Using form = ShownForm()
            ' As after a first save through the dialog: later saves overwrite that file.
            form.proyecto_guardado = True
            form.ruta_proyecto_guardado = path
            form.NumericUpDown8.Value = 3
            ' Each click saves straight to ruta_proyecto_guardado without a dialog. Reopening with
            ' 6 shows that the second write replaced the first.
            form.Button25.PerformClick()
            form.NumericUpDown8.Value = 6
            form.Button25.PerformClick()
        End Using

        Using form = ShownForm()
            RaiseFileOk(form.OpenFileDialog1, path)
            Assert.Equal(6D, form.NumericUpDown8.Value)
        End Using
    End Sub

End Class
