Imports System.Data.Odbc
Imports System.Reflection
Imports WindowsApplication1

' The forms share one main window, one working folder and one message loop: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's part the tests go through: a working folder laid out by stubs/layout.sh
''' (the stand-in database with its sample) and the main window as the program makes it.
''' </summary>
Public Module Program

    ''' <summary>Lays out a new working folder, makes it current and opens a new main window on it.</summary>
    Public Function StartMain() As frmMain
        Dim stubs As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(stubs, "stubs", "layout.sh"))
            stubs = Path.GetDirectoryName(stubs.TrimEnd("/"c))
        Loop
        Dim work As String = Path.Combine(Path.GetTempPath(), "swmm_agro_" & Guid.NewGuid().ToString("N"))
        Dim layout As Process = Process.Start(New ProcessStartInfo("sh", "'" & Path.Combine(stubs, "stubs", "layout.sh") & "' '" & work & "'") With {.UseShellExecute = False})
        layout.WaitForExit()
        Assert.Equal(0, layout.ExitCode)
        Environment.CurrentDirectory = work

        If WindowsApplication1.My.MyProject.Forms.frmMain.cnApp IsNot Nothing Then
            WindowsApplication1.My.MyProject.Forms.frmMain.cnApp.Close()
        End If
        WindowsApplication1.My.MyProject.Forms.frmMain = Nothing
        Dim main As frmMain = WindowsApplication1.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Runs open, answering with handler each of the count modal windows (a dialog, MsgBox or
    ''' InputBox) that it opens one after another. A failure inside handler closes that window and
    ''' is thrown here.
    ''' </summary>
    Public Sub Answer(ByVal open As Action, ByVal handler As Action(Of Form), Optional ByVal count As Integer = 1)
        Dim failure As Exception = Nothing
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing OrElse answered.Contains(dialog) Then Return
                                   answered.Add(dialog)
                                   If answered.Count = count Then timer.Stop()
                                   Try
                                       handler(dialog)
                                   Catch ex As Exception
                                       failure = ex
                                       dialog.Close()
                                   End Try
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New InvalidOperationException(failure.Message, failure)
    End Sub

    ''' <summary>Opens an Edit window from the main window's menu item, works it with handler and closes it.</summary>
    Public Sub Edit(Of T As Form)(ByVal item As ToolStripMenuItem, ByVal handler As Action(Of T))
        Answer(AddressOf item.PerformClick,
               Sub(dialog)
                   handler(dialog)
                   dialog.Close()
               End Sub)
    End Sub

    ''' <summary>Types text into a bound box as a person would, the binding taking it on leaving.</summary>
    Public Sub TypeInto(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each binding As Binding In box.DataBindings
            binding.WriteValue()
        Next
    End Sub

    ''' <summary>The text of a MsgBox, as Mono's message box keeps it.</summary>
    Public Function MessageText(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
    End Function

    ''' <summary>Clicks the button of a modal window whose caption, without its access key, is given.</summary>
    Public Sub Press(ByVal dialog As Form, ByVal caption As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
    End Sub

    ''' <summary>Types text into an InputBox and presses OK.</summary>
    Public Sub TypeAnswer(ByVal box As Form, ByVal text As String)
        box.Controls.OfType(Of TextBox)().Single().Text = text
        Press(box, "OK")
    End Sub

    ''' <summary>Reads one value from the stand-in database of the current working folder.</summary>
    Public Function Query(ByVal sql As String) As Object
        Dim cmd As New OdbcCommand(sql, WindowsApplication1.My.MyProject.Forms.frmMain.cnApp)
        Return cmd.ExecuteScalar()
    End Function
End Module
