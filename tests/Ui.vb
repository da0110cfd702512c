<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: Form1 is shown, its menu items and buttons are clicked with
''' PerformClick, and each modal dialog that opens is answered from a Windows Forms timer.
''' </summary>
Module Ui

    ' Starts the main window from the stored defaults, registered by the test's own call or not.
    Public Function Start(Optional registered As Boolean = True, Optional setUp As Action = Nothing) As StartupTool.Form1
        For Each p As Configuration.SettingsProperty In Settings.Properties
            Settings(p.Name) = Convert.ChangeType(p.DefaultValue, p.PropertyType)
        Next
        If registered Then Settings.LicenseKey2 = Settings.LicenseKey1
        If setUp IsNot Nothing Then setUp()
        Settings.Save()
        Dim main As New StartupTool.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Public ReadOnly Property Settings As StartupTool.My.MySettings
        Get
            Return StartupTool.My.MySettings.Default
        End Get
    End Property

    Private answering As Timer
    Private pending As New Queue(Of Action(Of Form))
    Private unexpected As Integer

    ' Each step is run on the next dialog that comes to the top. A dialog that no step is left for,
    ' or that a step left open for 10 s, is closed and counted in Unanswered.
    Public Sub Answer(ParamArray steps As Action(Of Form)())
        If answering IsNot Nothing Then answering.Stop()
        pending = New Queue(Of Action(Of Form))(steps)
        unexpected = 0
        Dim last As Form = Nothing
        Dim since As Integer = 0
        answering = New Timer With {.Interval = 100}
        AddHandler answering.Tick,
            Sub()
                Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not TypeOf f Is StartupTool.Form1)
                since += 1
                If top Is Nothing OrElse (top Is last AndAlso since < 100) Then Return
                Dim stuck = top Is last
                last = top
                since = 0
                If pending.Count = 0 OrElse stuck Then
                    unexpected += 1
                    StartupTool.WizFlg = -1
                    top.BeginInvoke(Sub() top.Close())
                Else
                    Dim stepToRun = pending.Dequeue()
                    top.BeginInvoke(Sub() stepToRun(top))
                End If
            End Sub
        answering.Start()
    End Sub

    Public ReadOnly Property Unanswered As Integer
        Get
            Return pending.Count + unexpected
        End Get
    End Property

    Public Function Find(Of T As Control)(parent As Control, Optional text As String = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (text Is Nothing OrElse c.Text = text) Then Return CType(c, T)
            Dim inner = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Click(dialog As Form, text As String)
        Find(Of Button)(dialog, text).PerformClick()
    End Sub

    ' Answers a message box with one of its buttons (OK, Cancel, Yes, No).
    Public Function Reply(button As String) As Action(Of Form)
        Return Sub(d)
                   Assert.Equal("MessageBoxForm", d.GetType().Name)
                   Click(d, button)
               End Sub
    End Function

    ' Types a path into a file dialog and presses its Save or Open button.
    Public Function PickFile(path As String) As Action(Of Form)
        Return Sub(d)
                   Find(Of ComboBox)(d).Parent.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Dim ok = If(Find(Of Button)(d, "Save"), Find(Of Button)(d, "Open"))
                   ok.PerformClick()
               End Sub
    End Function

    ' Types the texts into the boxes of the wizard page on top, in order, and presses the button.
    Public Function Page(button As String, ParamArray texts As String()) As Action(Of Form)
        Return Sub(d)
                   For i = 0 To texts.Length - 1
                       d.Controls("RichTextBox" & (i + 1)).Text = texts(i)
                   Next
                   Click(d, button)
               End Sub
    End Function

    Public Function NewFolder() As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        Return dir
    End Function

End Module
