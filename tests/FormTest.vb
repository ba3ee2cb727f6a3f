Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's form as Main creates it, shown so that its Load handler runs; the settings file
''' of an earlier test is removed first, so each test starts as a first use.
''' </summary>
Public MustInherit Class FormTest
    Inherits VentCalc13

    Public Shared ReadOnly SettingsFile As String =
        Environment.GetFolderPath(Environment.SpecialFolder.Templates) & "\vvv.lst"

    Protected Sub New()
        MyBase.New()
        File.Delete(SettingsFile)
        Show()
    End Sub

    ''' <summary>The texts of a list box's items.</summary>
    Protected Shared Function Texts(ByVal box As ListBox) As String()
        Return box.Items.Cast(Of Object)().Select(Function(o) CStr(o).Trim()).ToArray()
    End Function

    ''' <summary>Raises a control's event the way Windows Forms does, through its On... method.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>Runs action and closes each message box it shows; returns how many it showed.</summary>
    Protected Shared Function MessageBoxes(ByVal action As Action) As Integer
        Dim shown = 0
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot VentCalc13).ToList()
                        shown += 1
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>Runs the message loop (timers included) until done holds, for at most five seconds.</summary>
    Protected Shared Function Pump(ByVal done As Func(Of Boolean)) As Boolean
        Dim limit = DateTime.Now.AddSeconds(5)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function
End Class
