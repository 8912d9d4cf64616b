Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real main form as the program does, and pumps its messages while a test waits.
''' </summary>
Public MustInherit Class Window
    Implements IDisposable

    Friend ReadOnly Form As GUI
    ''' <summary>Captions of the message boxes that the form showed, each closed at once.</summary>
    Protected ReadOnly Boxes As New List(Of String)
    Private ReadOnly BoxCloser As New Windows.Forms.Timer With {.Interval = 100}

    Protected Sub New()
        ' Application.Run installs this context in the program; DocumentCompleted comes through it.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Form = New GUI()
        Form.Show()
        AddHandler BoxCloser.Tick, AddressOf CloseBoxes
        BoxCloser.Start()
        Application.DoEvents()
    End Sub

    Private Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open IsNot Form Then
                Boxes.Add(open.Text)
                open.Close()
            End If
        Next
    End Sub

    ''' <summary>Pumps messages until the condition holds or the seconds run out.</summary>
    Protected Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Picks an item as a user does, raising SelectionChangeCommitted.</summary>
    Protected Sub Choose(ByVal box As ComboBox, ByVal index As Integer)
        box.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Protected Shared Function Lit(ByVal picture As PictureBox) As Boolean
        Return CType(picture.Image, Bitmap).GetPixel(0, 0) = Global.EthClickController01.My.Resources.Resources.LED_Red_Lit.GetPixel(0, 0)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        BoxCloser.Dispose()
        Form.Dispose()
    End Sub
End Class
