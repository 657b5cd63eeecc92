Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the real form as the program does and answers its modal dialogs from a timer: the licence
' dialog, the ini chooser (Nothing cancels it), message boxes (their texts are kept) and the save
' dialog (Mono's file dialog, reached by reflection).
Friend Class Harness
    Implements IDisposable

    Public AcceptLicence As Boolean
    Public IniPath As String
    Public SavePath As String
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Form As New Form_FVC05_2CHSAMPLE
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, also inside a modal dialog's message loop,
    ''' which is how Answer reaches dialogs opened with ShowDialog.
    ''' </summary>
    Private ReadOnly m_timer As New Timer With {.Interval = 20}

    Public Sub New(iniPath As String, Optional acceptLicence As Boolean = True)
        Me.IniPath = iniPath
        Me.AcceptLicence = acceptLicence
        AddHandler m_timer.Tick, AddressOf Answer
        ' Started before Show so a modal dialog the form opens while being shown is already
        ' answered.
        m_timer.Start()
        Dim shown = False
        AddHandler Form.Shown, Sub() shown = True
        Form.Show()
        Pump(Function() shown)
    End Sub

    Public ReadOnly Property Board As FVIL.Video.CFviVideoFVC05
        Get
            ' Reads the form's private m_video by reflection; if the field name differs, GetField
            ' gives Nothing and this throws.
            Return Form.GetType().GetField("m_video", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form)
        End Get
    End Property

    ''' <summary>
    ''' Runs queued messages every 5 ms until done is true or time runs out, returning either way,
    ''' so callers' later asserts report a timeout.
    ''' </summary>
    Public Shared Sub Pump(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim until = Now.AddSeconds(seconds)
        Do While Not done() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Wait(seconds As Double)
        Pump(Function() False, seconds)
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        ' A snapshot, because pressing buttons and closing forms changes OpenForms during the
        ' loop.
        For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf open Is dialogLicence Then
                Dim dlg = DirectCast(open, dialogLicence)
                If AcceptLicence Then dlg.ButtonOK.PerformClick() Else dlg.ButtonCancel.PerformClick()
            ElseIf TypeOf open Is Form_BROWSEINI Then
                Dim dlg = DirectCast(open, Form_BROWSEINI)
                If IniPath Is Nothing Then
                    dlg.ButtonCancel.PerformClick()
                Else
                    dlg.TextBoxIniFile.Text = IniPath
                    dlg.ButtonOK.PerformClick()
                End If
            ElseIf open.GetType().Name = "MessageBoxForm" Then
                Messages.Add(Field(open, "msgbox_text"))
                open.Close()
            ElseIf open.GetType().Name = "DialogForm" Then
                Dim dlg = Field(open, "owner")
                Field(dlg, "fileNameComboBox").Text = SavePath
                Field(dlg, "openSaveButton").PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' GetField finds no private field declared in a base class, so the search climbs base types; a
    ''' name found nowhere ends with type Nothing and a NullReferenceException.
    ''' </summary>
    Private Shared Function Field(obj As Object, name As String) As Object
        Dim type = obj.GetType()
        Do
            Dim found = type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
            If found IsNot Nothing Then Return found.GetValue(obj)
            type = type.BaseType
        Loop
    End Function

    ' A settings file with the given lines, in a fresh folder.
    Public Shared Function IniFile(ParamArray lines As String()) As String
        Dim path = IO.Path.Combine(TempFolder(), "camera.ini")
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    Public Shared Function TempFolder() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(path)
        Return path
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer goes first so no dialog is answered during closing; a form the test already
        ' closed is left alone.
        m_timer.Dispose()
        If Not Form.IsDisposed Then Form.Close()
    End Sub
End Class
