Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a UI thread of its own, opens the main window, and answers the Load
''' Game file dialog with a path as a user would: the name typed into the dialog, then Open.
''' </summary>
Public Module Ui
    Public Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function OpenWindow() As Form1
        Dim window As New Form1
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>Opens the window, loads the package through Load Game, runs the steps, closes.</summary>
    Public Sub Loaded(ByVal file As String, ByVal steps As Action(Of Form1))
        Run(Sub()
                Dim window As Form1 = OpenWindow()
                LoadGame(window, file)
                steps(window)
                window.Close()
            End Sub)
    End Sub

    Private Function FindAll(Of T As Control)(ByVal root As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each child As Control In root.Controls
            If TypeOf child Is T Then found.Add(CType(child, T))
            found.AddRange(FindAll(Of T)(child))
        Next
        Return found
    End Function

    ''' <summary>Clicks the shell's button of that item, as the user clicks Load or Save Game.</summary>
    Public Sub ClickShellItem(ByVal window As Form1, ByVal name As String)
        FindAll(Of Button)(window.MetroShell1).First(Function(b) b.Name = name).PerformClick()
        Application.DoEvents()
    End Sub

    Private Function Field(ByVal owner As Object, ByVal type As Type, ByVal name As String) As Object
        Return type.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>Clicks Load Game, types the path into the dialog's file name box and presses
    ''' Open (Mono's dialog keeps both private).</summary>
    Public Sub LoadGame(ByVal window As Form1, ByVal file As String)
        Dim dialog As Object = Field(window, GetType(Form1), "OFD")
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim form As Form = CType(Field(dialog, GetType(FileDialog), "form"), Form)
                If form Is Nothing OrElse Not form.Visible Then Return
                timer.Stop()
                CType(Field(dialog, GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = file
                CType(Field(dialog, GetType(FileDialog), "openSaveButton"), Button).PerformClick()
            End Sub
        timer.Start()
        ClickShellItem(window, "Load_btn")
        timer.Dispose()
    End Sub
End Module
