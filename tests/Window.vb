''' <summary>
''' Form1 as the program opens it, shown, after conf.ini in the program's folder has been put in a
''' known state: removed, or written with the given text. Its controls are reached by name through
''' Form1.FindControl; keys go to the focused control. Disposing closes the window.
''' </summary>
Public Class Window
    Implements IDisposable

    Public Shared ReadOnly IniPath As String = Application.StartupPath & "\conf.ini"
    Public ReadOnly Form As Form1

    Public Sub New(Optional ByVal ini As String = Nothing)
        IO.File.Delete(IniPath)
        If ini IsNot Nothing Then IO.File.WriteAllText(IniPath, ini)
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return Form1.FindControl(Form, name)
        End Get
    End Property

    Public ReadOnly Property Focused As String
        Get
            Return Form.ActiveControl.Name
        End Get
    End Property

    ''' <summary>Raises the KeyDown that the key gives the focused control.</summary>
    Public Sub Press(ByVal key As Keys)
        Raise("OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>Raises the KeyPress of the character in the focused control: ChrW(13) is Enter.</summary>
    Public Sub Type(ByVal character As Char)
        Raise("OnKeyPress", New KeyPressEventArgs(character))
    End Sub

    Private Sub Raise(ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Form.ActiveControl, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub
End Class
