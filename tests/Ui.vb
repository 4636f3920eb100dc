Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on the one thread that owns every form, as the program's own thread does, from
''' the folder that holds the program with its KSCards and AppHelp.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim t As New Thread(Sub()
                                For Each job As Action In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The folder where the program keeps the cards after its first run.</summary>
    Public Function CardFolder() As String
        Return GetSetting("Create-A-Card", "Startup", "DefaultFolder", "")
    End Function

    ''' <summary>Starts the main window as the program does and lets it load.</summary>
    Public Function StartForm1() As Form1
        Dim main As New Form1()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Prints a document through a preview and gives its first page.</summary>
    Public Function PrintedPage(ByVal document As Printing.PrintDocument) As Bitmap
        Dim preview As New Printing.PreviewPrintController()
        document.PrintController = preview
        document.Print()
        Return CType(preview.GetPreviewPageInfo()(0).Image, Bitmap)
    End Function
End Module

''' <summary>
''' Answers the program's modal dialogs while it lives: a message box with Answer, keeping its
''' text in Messages; a print preview by printing its document's first page to Page and closing
''' it, a failure to print being thrown when it is disposed; a file dialog by typing FileName and
''' pressing its default button, or else with Answer.
''' </summary>
Friend NotInheritable Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public FileName As String
    Public Page As Bitmap
    Private Failure As Exception
    Private WithEvents Ticker As New Windows.Forms.Timer With {.Interval = 30, .Enabled = True}

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(dialog)))
                dialog.DialogResult = Answer
            ElseIf TypeOf dialog Is PrintPreviewDialog Then
                ' Nothing may leave the dialog's loop: Mono would keep the dialog as the thread's form.
                Try
                    Page = Ui.PrintedPage(CType(dialog, PrintPreviewDialog).Document)
                Catch ex As Exception
                    Failure = ex
                End Try
                dialog.Close()
            ElseIf FileName IsNot Nothing Then
                NameBox(dialog).Text = FileName
                CType(dialog.AcceptButton, Button).PerformClick()
            Else
                dialog.DialogResult = Answer
            End If
        Next
    End Sub

    Private Shared Function NameBox(ByVal parent As Control) As Control
        For Each child As Control In parent.Controls
            If TypeOf child Is ComboBox AndAlso CType(child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Return child
            Dim found As Control = NameBox(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub
End Class
