Imports System.Reflection

''' <summary>
''' Starts the program through its own Main on a thread of its own, as a user starts it, and runs
''' each step of a test on that thread, where the program's forms live.
''' </summary>
Friend Class Program
    Implements IDisposable

    Private ReadOnly Thread As Thread
    Private ReadOnly Ready As New ManualResetEventSlim
    Private Window As Control

    ''' <summary>
    ''' Writes the serial file (serial on line 3, the unit on line 4) unless serial is Nothing, and
    ''' the owner's name and e-mail through the owner-information stand-in, or none; then starts
    ''' with the program's module as fresh as in a new process.
    ''' </summary>
    Sub New(Optional ByVal serial As String = "", Optional ByVal metric As Boolean = True, Optional ByVal owner As String() = Nothing)
        If serial IsNot Nothing Then File.WriteAllLines("VelvovexRDPSerial.txt", {"", "", serial, metric.ToString})
        For Each field As FieldInfo In GetType(Calcs).GetFields()
            field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("ControlPanel", False)
        If owner IsNot Nothing Then OwnerInfo.OwnerInfo.Main(owner)
        Thread = New Thread(Sub()
                                AddHandler Application.Idle, AddressOf Started
                                DALRETIX.My.MyApplication.Main(New String() {})
                            End Sub)
        Thread.SetApartmentState(ApartmentState.STA)
        Thread.Start()
        Assert.True(Ready.Wait(30000), "the program did not start")
    End Sub

    Private Sub Started(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf Started
        Window = Form1()
        Ready.Set()
    End Sub

    ''' <summary>Runs a step on the program's thread.</summary>
    Sub Run(ByVal stepOnScreen As Action)
        Window.Invoke(stepOnScreen)
    End Sub

    ''' <summary>True once the program has ended.</summary>
    Function Ended() As Boolean
        Return Thread.Join(10000)
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        If Thread.IsAlive Then Run(Sub() Form1.Close())
        Ended()
    End Sub

    ''' <summary>Picks an item on a list that has the focus, as a user does.</summary>
    Shared Sub Pick(ByVal list As ComboBox, ByVal item As String)
        list.Focus()
        list.SelectedIndex = list.FindStringExact(item)
    End Sub

    ''' <summary>Presses and lets go of a picture button.</summary>
    Shared Sub Press(ByVal button As PictureBox)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        Raise(button, "OnMouseDown", e)
        Raise(button, "OnMouseUp", e)
    End Sub

    ''' <summary>Leaves a window, as when the user turns to another one.</summary>
    Shared Sub Leave(ByVal window As Form)
        Raise(window, "OnDeactivate", EventArgs.Empty)
    End Sub

    Private Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

End Class

''' <summary>The program's forms, as its My.Forms holds them on the program's thread.</summary>
Friend Module Screens

    Function Form1() As DALRETIX.Form1
        Return DALRETIX.My.Forms.Form1
    End Function

    Function Form2() As DALRETIX.Form2
        Return DALRETIX.My.Forms.Form2
    End Function

    Function About() As FormAbout
        Return DALRETIX.My.Forms.FormAbout
    End Function

    Function Details() As FormDetails
        Return DALRETIX.My.Forms.FormDetails
    End Function

End Module
