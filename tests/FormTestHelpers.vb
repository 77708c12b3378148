' The forms run on one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Joins the screens as Sub Main does, and reaches the designer's private controls.
''' </summary>
Public Module FormTestHelpers

    Private Const AllMembers As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic

    ''' <summary>The settings form as Sub Main makes it.</summary>
    Public Function NewSettingsForm() As SettingsForm
        Dim settings As New SettingsForm()
        settings.TargetFileName = Program.SettingsFileName
        Return settings
    End Function

    ''' <summary>The main screen as Sub Main joins it, with details on, shown so that its buttons take clicks.</summary>
    Public Function NewFeeCalculatorForm() As FeeCalculatorForm
        Dim settings As SettingsForm = NewSettingsForm()
        settings.ShowDetails = True
        Dim form As New FeeCalculatorForm(settings, Program.LoadSettingsStore(AppDomain.CurrentDomain.BaseDirectory, settings))
        form.Show()
        Return form
    End Function

    Public Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetField(name, AllMembers).GetValue(owner), T)
    End Function

    Public Sub Raise(ByVal owner As Object, ByVal onEventName As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onEventName, AllMembers).Invoke(owner, New Object() {e})
    End Sub

    ''' <summary>
    ''' Runs an action that shows a MessageBox, closes the box from a timer in its own modal loop,
    ''' and returns the box's caption, or Nothing where none was shown.
    ''' </summary>
    Public Function CloseMessageBox(ByVal action As Action) As String
        Dim caption As String = Nothing
        Using timer As New Timer()
            timer.Interval = 100
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open.GetType().Name = "MessageBoxForm" Then
                                               caption = open.Text
                                               open.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return caption
    End Function

End Module
