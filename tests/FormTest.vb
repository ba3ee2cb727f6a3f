Imports System.IO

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
End Class
