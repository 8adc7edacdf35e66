Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Drives the form as a user would: the form is made and shown as the program does it, and a
''' dialog's FileOk or a chart's MouseMove is raised on the control itself, so the form's
''' Handles-wired handler runs (ShowDialog would wait for a person).
''' </summary>
Module FormHelpers

    Function ShownForm() As CURVA
        Dim form As New CURVA()
        form.Show()
        Return form
    End Function

    Function TempFile(ByVal text As String, Optional ByVal extension As String = ".txt") As String
        Dim path As String = System.IO.Path.GetTempFileName() & extension
        File.WriteAllText(path, text)
        Return path
    End Function

    Sub RaiseFileOk(ByVal dialog As FileDialog, ByVal path As String)
        dialog.FileName = path
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dialog, {New CancelEventArgs()})
    End Sub

    Sub RaiseMouseMove(ByVal chart As Control, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(chart, {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
    End Sub

    ''' <summary>Chooses the software and the trace on the Import Trace panel, then the file.</summary>
    Sub Import(ByVal form As CURVA, ByVal software As String, ByVal trace As Integer, ByVal text As String)
        form.ComboBox41.SelectedItem = software
        form.ComboBox42.SelectedIndex = trace - 1
        RaiseFileOk(form.importa_curva, TempFile(text))
    End Sub

End Module
