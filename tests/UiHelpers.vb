<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps of the UI tests: fresh forms for each test, and message boxes read and closed.
''' </summary>
Friend Module UiHelpers

    Public ReadOnly Property Forms As Global.jerichotvshow.My.MyProject.MyForms
        Get
            Return Global.jerichotvshow.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Disposes every default instance and open form, so that the next test starts fresh.
    ''' </summary>
    Public Sub ResetForms()
        For Each f In GetType(Global.jerichotvshow.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) x.Name.StartsWith("m_"))
            Dim frm = TryCast(f.GetValue(Forms), Form)
            If frm IsNot Nothing Then frm.Dispose()
            f.SetValue(Forms, Nothing)
        Next
        For Each frm In Application.OpenForms.Cast(Of Form).ToList
            frm.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs the action and returns the texts of the message boxes it showed, each closed with OK.
    ''' </summary>
    Public Function Messages(action As Action) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name = "MessageBoxForm").ToList
                                       said.Add(CStr(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                       box.DialogResult = DialogResult.OK
                                   Next
                               End Sub
        Try
            timer.Start()
        Catch
            GC.SuppressFinalize(timer)
            Throw
        End Try
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    ''' <summary>
    ''' Reads a private field of a form, such as the word a scramble screen has chosen.
    ''' </summary>
    Public Function Field(obj As Object, name As String) As Object
        Return obj.GetType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(obj)
    End Function

    ''' <summary>
    ''' Shows Frmmain as the program starts it, with the given tab selected so its buttons click.
    ''' </summary>
    Public Function ShowMain(Optional tab As Integer = 0) As Frmmain
        Dim main = Forms.Frmmain
        main.Show()
        main.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return main
    End Function

End Module

''' <summary>
''' Base of the UI test classes: each test starts and ends with no forms.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Public Sub New()
        ResetForms()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ResetForms()
    End Sub

End Class
