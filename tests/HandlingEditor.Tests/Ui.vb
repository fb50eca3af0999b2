Imports System.Threading

''' <summary>Runs a test the way the program runs: forms on one UI thread, clicks on real controls.</summary>
Module Ui

    ''' <summary>Runs the test body on its own STA thread, so each test gets fresh default form instances.</summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The control with that name on the form, in its ribbon or in the start button's menu.</summary>
    Function Find(ByVal root As Control, ByVal name As String) As Control
        If root.Name = name Then Return root
        Dim children As New List(Of Control)(root.Controls.Cast(Of Control)())
        If root.ContextMenuStrip IsNot Nothing Then
            children.AddRange(root.ContextMenuStrip.Items.OfType(Of ToolStripControlHost)().Select(Function(host) host.Control))
        End If
        For Each child As Control In children
            Dim found As Control = Find(child, name)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Makes a new working folder whose data\handling.dat has a line for each vehicle of the form's
    ''' list, field j of line i reading "i.j" (fieldCount fields after the name), and moves there.
    ''' </summary>
    Function UseDataFolder(ByVal form As Handling_Editor.Main, Optional ByVal fieldCount As Integer = 36) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "data"))
        Dim lines = form.ListBox1.Items.Cast(Of String)().Select(
            Function(name, i) name & String.Concat(Enumerable.Range(1, fieldCount).Select(Function(j) "   " & i & "." & j)))
        IO.File.WriteAllLines(IO.Path.Combine(folder, "data", "handling.dat"), lines)
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>Picks the vehicle in the named list of the ribbon, as a user does; returns what message boxes said.</summary>
    Function Pick(ByVal form As Form, ByVal list As String, ByVal vehicle As String) As List(Of String)
        Return AnsweringDialogs(Sub() Find(form, list).Controls.OfType(Of ComboBox)().Single().SelectedItem = vehicle)
    End Function

    Sub Show(ByVal form As Form)
        form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the named button and answers every message box it opens; returns their texts.</summary>
    Function Click(ByVal form As Form, ByVal name As String) As List(Of String)
        Dim button As Button = CType(Find(form, name), Button)
        Return AnsweringDialogs(Sub() button.PerformClick())
    End Function

    ''' <summary>
    ''' Runs the action while a timer, ticking inside any modal loop, closes each message box and
    ''' keeps what it said.
    ''' </summary>
    Function AnsweringDialogs(ByVal action As Action) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       said.Add(MessageText(box))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        action()
        Application.DoEvents()
        timer.Stop()
        Return said
    End Function

    Private Function MessageText(ByVal box As Form) As String
        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, box.Text, CStr(field.GetValue(box)))
    End Function
End Module
