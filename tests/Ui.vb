Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one thread, as the program runs its forms on one thread: the VB
''' default instances (Form1, Form2 …) belong to the thread that makes them.
''' </summary>
Friend Module Ui

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Worker As Thread
    Private Started As Boolean

    ' Started on the first Run, not while the module is being initialised: the thread reads the
    ' queue only through its own reference.
    Private Sub StartWorker()
        Dim queue = Work
        Worker = New Thread(Sub()
                                For Each a In queue.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        Worker.Name = "UI"
        Worker.IsBackground = True
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
    End Sub

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        If Worker Is Nothing Then StartWorker()
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             If Not Started Then
                                 ' What MDIParent1's Load runs before the licence check.
                                 LoadStructure()
                                 ArrayDeclarations()
                                 Started = True
                             End If
                             ' Each test starts with new screens, as a new session of the program would.
                             With WindowsApplication1.My.MyProject.Forms
                                 .Form1 = Nothing : .Form2 = Nothing : .Form3 = Nothing : .Form4 = Nothing : .Form5 = Nothing
                             End With
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Unhooked As MDIParent1

    ''' <summary>
    ''' The program's main window (its default instance, as the forms reach it), with its Load
    ''' taken off: tests begin behind the licence check that Load runs.
    ''' </summary>
    Public Function MainWindow() As MDIParent1
        Dim main = WindowsApplication1.My.MyProject.Forms.MDIParent1
        If main IsNot Unhooked Then
            RemoveHandler main.Load, DirectCast([Delegate].CreateDelegate(GetType(EventHandler), main, "MDIParent1_Load"), EventHandler)
            Unhooked = main
        End If
        Return main
    End Function

End Module

''' <summary>
''' Answers the next modal window as a user would: a timer, started before the window opens,
''' fills it and clicks its button. It clicks again on every tick until the window has closed:
''' a click that comes before the window is fully shown is lost.
''' </summary>
Friend MustInherit Class DialogAnswer
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 100}
    Private Answered As Form

    Protected Sub New()
        Clock.Start()
    End Sub

    ' Fills f if it is the awaited window and returns the button to click, else Nothing.
    Protected MustOverride Function Fill(f As Form) As Button

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        If Answered IsNot Nothing AndAlso Not Application.OpenForms.Cast(Of Form)().Contains(Answered) Then
            Clock.Stop()
            Return
        End If
        For Each f As Form In Application.OpenForms
            Dim button = Fill(f)
            If button IsNot Nothing Then
                Answered = f
                button.PerformClick()
                Return
            End If
        Next
    End Sub
End Class

''' <summary>
''' Answers the next modal file dialog: types the file name into the dialog's file-name box and
''' clicks Save or Open.
''' </summary>
Friend Class FileDialogAnswer
    Inherits DialogAnswer
    Private ReadOnly FileName As String

    Public Sub New(fileName As String)
        Me.FileName = fileName
    End Sub

    Protected Overrides Function Fill(f As Form) As Button
        Dim box = Find(Of ComboBox)(f, Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
        Dim button = Find(Of Button)(f, Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open")
        If box Is Nothing OrElse button Is Nothing Then Return Nothing
        box.Text = FileName
        Return button
    End Function

    Private Shared Function Find(Of T As Control)(parent As Control, match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            Dim hit = TryCast(c, T)
            If hit IsNot Nothing AndAlso match(hit) Then Return hit
            hit = Find(Of T)(c, match)
            If hit IsNot Nothing Then Return hit
        Next
        Return Nothing
    End Function
End Class
