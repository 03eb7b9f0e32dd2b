Imports System.Reflection
Imports System.Threading
Imports MagickLab3.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as it starts itself, on a thread of its own, and runs the tests' steps
''' on that thread, where its forms live.
''' </summary>
Friend Module Ui
    Private App As MyApplication
    Private ReadOnly Output As New IO.StringWriter()

    Friend Function Main() As Global.MagickLab3.Main
        SyncLock Output
            If App Is Nothing Then
                Console.SetOut(IO.TextWriter.Synchronized(Output))
                Dim Program As New Thread(Sub()
                                              App = MyProject.Application
                                              App.Run(New String() {})
                                          End Sub)
                Program.SetApartmentState(ApartmentState.STA)
                Program.IsBackground = True
                Program.Start()
                Until(Function() App IsNot Nothing AndAlso App.ApplicationContext IsNot Nothing AndAlso App.ApplicationContext.MainForm IsNot Nothing AndAlso App.ApplicationContext.MainForm.InvokeRequired, 60)
                App.ApplicationContext.MainForm.Invoke(New Action(Sub() Return))
            End If
        End SyncLock
        Return App.ApplicationContext.MainForm
    End Function

    ''' <summary>Runs a step on the program's thread and waits for it.</summary>
    Friend Function Run(Of T)(ByVal Steps As Func(Of T)) As T
        Return Main().Invoke(Steps)
    End Function

    Friend Sub Run(ByVal Steps As Action)
        Main().Invoke(Steps)
    End Sub

    ''' <summary>Starts a step on the program's thread without waiting, for one that opens a modal dialog.</summary>
    Friend Sub Post(ByVal Steps As Action)
        Main().BeginInvoke(Steps)
    End Sub

    ''' <summary>Raises a control's event the way the control does, through its On... method.</summary>
    Friend Sub Raise(ByVal Control As Object, ByVal Name As String, Optional ByVal Args As EventArgs = Nothing)
        Control.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Control, New Object() {If(Args, EventArgs.Empty)})
    End Sub

    ''' <summary>Waits for the dialog of that title to open.</summary>
    Friend Function Dialog(ByVal Title As String) As Form
        Dim Found As Form = Nothing
        Until(Function()
                  Found = Run(Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(Open) Open.Text = Title AndAlso Open.Visible))
                  Return Found IsNot Nothing
              End Function, 30)
        Return Found
    End Function

    ''' <summary>Clicks the button of that text on a dialog.</summary>
    Friend Sub Press(ByVal Dialog As Form, ByVal Text As String)
        Run(Sub() Dialog.Controls.OfType(Of Button).First(Function(Shown) Shown.Text = Text).PerformClick())
    End Sub

    Friend Sub Until(ByVal Condition As Func(Of Boolean), ByVal Seconds As Integer)
        Dim Deadline As Date = Date.Now.AddSeconds(Seconds)
        While Not Condition()
            If Date.Now > Deadline Then Throw New TimeoutException()
            Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>What the program has written to standard output so far.</summary>
    Friend Function Said() As String
        Return Output.ToString()
    End Function
End Module
