Imports System.Reflection

' Windows Forms wants one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The game's window as the program opens it, driven through its own controls. A timer closes each
''' message box that the game opens and keeps its text, since a MsgBox waits for the player.
''' </summary>
Friend NotInheritable Class GameWindow
    Implements IDisposable

    Public Const Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜ"
    Public ReadOnly Form As New Global.Hangman.Hangman()
    Public ReadOnly Messages As New List(Of String)
    ' Which gallows picture was showing when the last message box opened.
    Public PictureAtMessage As String
    Private ReadOnly closer As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        Form.Show()
        closer.Start()
    End Sub

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True)(0), T)
    End Function

    Public Function LetterButton(ByVal letter As Char) As Button
        Return Find(Of Button)("Button" & letter)
    End Function

    Public Sub Go()
        Find(Of Button)("Button_GO").PerformClick()
    End Sub

    Public Sub Guess(ByVal letter As Char)
        LetterButton(letter).PerformClick()
    End Sub

    ''' <summary>Raises Click on a control that has no PerformClick, such as a LinkLabel.</summary>
    Public Shared Sub RaiseClick(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The entry ("WORD,CATEGORY") that GO picked from the chosen level's list.</summary>
    Public Function Entry() As String
        Return CStr(Find(Of ComboBox)("ComboBox" & (Find(Of ComboBox)("ComboBoxAuswahl").SelectedIndex + 1)).SelectedItem)
    End Function

    Public Function Word() As String
        Return Entry().Split(","c)(0)
    End Function

    Public Function Misses() As String
        Return New String(Letters.Where(Function(c) Not Word().Contains(c)).ToArray())
    End Function

    Public Function VisiblePicture() As String
        Return String.Join(" ", Find(Of GroupBox)("GroupBox3").Controls.Cast(Of Control)().Where(Function(p) p.Visible).Select(Function(p) p.Name))
    End Function

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                PictureAtMessage = VisiblePicture()
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        Form.Dispose()
    End Sub
End Class
