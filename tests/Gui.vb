''' <summary>
''' Runs every test on one thread, as the program runs on one: its forms, default instances and
''' open files belong to that thread. Data files live in a temporary folder (XDG_DATA_HOME).
''' </summary>
Friend Module Gui
    Friend ReadOnly Folder As String = MakeFolder()
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function MakeFolder() As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "ZaldeLio.Tests")
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", dir)
        Return dir
    End Function

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs a test on the program's thread, from a fresh start with no data files.</summary>
    Sub Run(test As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             Ended()
                             For Each file In Directory.GetFiles(Folder)
                                 IO.File.Delete(file)
                             Next
                             For Each field In GetType(ZaldeLio.Module1).GetFields()
                                 field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
                             Next
                             test()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ReadOnly Property Forms As ZaldeLio.My.MyProject.MyForms
        Get
            Return ZaldeLio.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows main as the program starts it, and lets its events run.</summary>
    Function StartMain() As ZaldeLio.main
        Forms.main.Show()
        Application.DoEvents()
        Return Forms.main
    End Function

    ''' <summary>
    ''' Does act; each modal window that opens meanwhile goes, in order, to the next answer. Returns
    ''' what each said (title, then message box text). A window with no answer left is cancelled.
    ''' </summary>
    Function Answer(act As Action, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim seen As New List(Of Form)
        Dim said As New List(Of String)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f))
                                       If dialog Is Nothing Then Return
                                       seen.Add(dialog)
                                       Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       said.Add(dialog.Text & If(text Is Nothing, "", " | " & text.GetValue(dialog)))
                                       Dim reply = If(pending.Count = 0, Sub(f) f.DialogResult = DialogResult.Cancel, pending.Dequeue())
                                       ' Answered from the window's own loop, so a window that the answer opens is seen too.
                                       dialog.BeginInvoke(reply, dialog)
                                   End Sub
            timer.Start()
            act()
            Application.DoEvents()
        End Using
        Assert.True(pending.Count = 0, "expected windows did not open; saw: " & String.Join("; ", said))
        Return said
    End Function

    Friend ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>Closes every window and the program's open files, as End does.</summary>
    Function Ended(Optional file As String = "ContactList_data.dat") As Byte()
        FileClose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        GetType(FileSystem).GetMethod("CloseAllFiles", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(Assembly)}, Nothing) _
            .Invoke(Nothing, {GetType(ZaldeLio.main).Assembly})
        Dim name = IO.Path.Combine(Folder, file)
        Return If(IO.File.Exists(name), IO.File.ReadAllBytes(name), Nothing)
    End Function

    Function Listed(list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(item) item.ToString().Trim()).ToArray()
    End Function

    Function Text(data As Byte(), offset As Integer, length As Integer) As String
        Return Encoding.ASCII.GetString(data, offset - 1, length).TrimEnd()
    End Function

    Function Int(data As Byte(), offset As Integer) As Integer
        Return BitConverter.ToInt32(data, offset - 1)
    End Function

    Function Flag(data As Byte(), offset As Integer) As Boolean
        Return BitConverter.ToInt16(data, offset - 1) <> 0
    End Function

    ''' <summary>Writes values into a data file: pairs of a 1-based offset and a value.</summary>
    Sub Put(file As String, ParamArray offsetsAndValues() As Object)
        Dim number = FreeFile()
        FileOpen(number, IO.Path.Combine(Folder, file), OpenMode.Binary)
        For n = 0 To offsetsAndValues.Length - 1 Step 2
            Dim value = offsetsAndValues(n + 1)
            Dim offset = CLng(offsetsAndValues(n))
            If TypeOf value Is Boolean Then FilePut(number, CBool(value), offset)
            If TypeOf value Is Integer Then FilePut(number, CInt(value), offset)
            If TypeOf value Is String Then FilePut(number, CStr(value), offset)
        Next
        FileClose(number)
    End Sub

    ''' <summary>The data file's header as the program writes it at first start.</summary>
    Sub Header(Optional count As Integer = 0, Optional password As String = "", Optional required As Boolean = False, Optional firstNameOrder As Boolean = True)
        Put("ContactList_data.dat", 1, False, 5, count, 15, firstNameOrder, 20, password.PadRight(20), 40, required,
            45, Space(25), 70, Space(25), 95, Space(25))
    End Sub

    ''' <summary>Contact i (from 0): first, last, number, address, city/state, zip, additional, e-mail.</summary>
    Sub Contact(i As Integer, ParamArray fields() As String)
        Dim offsets = {0, 20, 40, 60, 90, 120, 130, 310}
        Dim widths = {20, 20, 20, 30, 30, 10, 180, 50}
        For n = 0 To 7
            Put("ContactList_data.dat", i * 500 + 150 + offsets(n), If(n < fields.Length, fields(n), "").PadRight(widths(n)))
        Next
    End Sub

    ''' <summary>Stores password entries (web address, user name, password, ...) and their count.</summary>
    Sub Entries(ParamArray fields() As String)
        Put("ContactList_pass.dat", 10, fields.Length \ 3)
        For n = 0 To fields.Length - 1
            Put("ContactList_pass.dat", (n \ 3) * 150 + 20 + {0, 50, 90}(n Mod 3), fields(n).PadRight({50, 40, 40}(n Mod 3)))
        Next
    End Sub

    ''' <summary>Opens the password manager from main's menu, as a user does.</summary>
    Function OpenPasswordManager() As ZaldeLio.passwordlist
        Header()
        StartMain().PasswordManagerToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return Forms.passwordlist
    End Function
End Module
