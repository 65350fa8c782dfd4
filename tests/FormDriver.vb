<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does: boxes are set through their Text, buttons clicked
''' with PerformClick, and labels, pictures and links through their own click events.
''' </summary>
Module FormDriver
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Function Open(Of T As {Form, New})() As T
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim form As New T
        form.Show()
        Return form
    End Function

    ''' <summary>The companion window that Form1 created and that its button shows.</summary>
    Function Companion(Of T As Form)(main As Form1, field As String) As T
        Return CType(GetType(Form1).GetField(field, Hidden).GetValue(main), T)
    End Function

    Function Ctl(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Function Shown(form As Form, name As String) As String
        Return Ctl(form, name).Text
    End Function

    Sub Enter(form As Form, name As String, text As String)
        Ctl(form, name).Text = text
    End Sub

    Sub Check(form As Form, name As String, value As Boolean)
        CType(Ctl(form, name), Object).Checked = value
    End Sub

    Sub Click(form As Form, name As String)
        Dim target = Ctl(form, name)
        If TypeOf target Is Button Then
            CType(target, Button).PerformClick()
        ElseIf TypeOf target Is LinkLabel Then
            Dim link = CType(target, LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            GetType(Control).GetMethod("OnClick", Hidden).Invoke(target, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Runs the action while a timer answers any message box it opens; returns its text.</summary>
    Function MessageShownBy(action As Action) As String
        Dim message As String = Nothing
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    Dim text = box.GetType().GetField("msgbox_text", Hidden)
                    If text IsNot Nothing Then
                        message = text.GetValue(box)
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        answer.Start()
        Try
            action()
        Finally
            answer.Dispose()
        End Try
        Return message
    End Function

    Function ProjectRoot() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return folder
    End Function
End Module
