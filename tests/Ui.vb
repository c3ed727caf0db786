Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: clicks, keys and the message boxes in between.
''' </summary>
Friend Module Ui

    ''' <summary>The program's own My.Settings.</summary>
    ReadOnly Property ProgramSettings As Bass_Player.My.MySettings
        Get
            Return Bass_Player.My.MySettings.Default
        End Get
    End Property

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>Raises Click on a control that has no PerformClick (the Bunifu image buttons).</summary>
    Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Flags).Invoke(control, {EventArgs.Empty})
    End Sub

    Sub PressEnter(control As Control)
        GetType(Control).GetMethod("OnKeyPress", Flags).Invoke(control, {New KeyPressEventArgs(ControlChars.Cr)})
    End Sub

    Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Flags).SetValue(target, value)
    End Sub

    Sub Handler(target As Object, name As String, ParamArray args As Object())
        target.GetType().GetMethod(name, Flags).Invoke(target, args)
    End Sub

    ''' <summary>Runs the action, closing every modal message box it shows; returns their texts.</summary>
    Function MessagesShownBy(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        texts.Add(MessageText(box))
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    Private Function MessageText(box As Form) As String
        Dim text = box.GetType().GetField("msgbox_text", Flags)
        Return If(text Is Nothing, box.Text, CStr(text.GetValue(box)))
    End Function

    Function OpenForms(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>Pumps messages until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function
End Module
