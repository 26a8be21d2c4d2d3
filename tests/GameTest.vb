Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test plays in a fresh working folder, where the game keeps its data files under their
''' literal names, and disposes of the game's default form instances afterwards.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Private ReadOnly oldFolder As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms default instance to Nothing disposes of it.
        For Each form As PropertyInfo In My.Forms.GetType().GetProperties()
            form.SetValue(My.Forms, Nothing)
        Next
        Environment.CurrentDirectory = oldFolder
        Directory.Delete(Folder, True)
    End Sub

    Protected Shared Sub WriteData(name As String, ParamArray lines As String())
        File.WriteAllLines("C:\WINDOWS\" & name, lines)
    End Sub

    Protected Shared Function ReadData(name As String) As String()
        Return File.ReadAllLines("C:\WINDOWS\" & name)
    End Function

    ''' <summary>Raises a control's event the way Windows Forms does, through its On... method.</summary>
    Protected Shared Sub Raise(target As Object, eventName As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    Protected Shared Function StartGame() As frmDeathValley
        Dim game As frmDeathValley = My.Forms.frmDeathValley
        game.Show()
        Return game
    End Function

    ''' <summary>A double-click on the marker, then the timer's tick that ends the animation.</summary>
    Protected Shared Sub Dig(game As frmDeathValley)
        Raise(game.lblMoveable, "DoubleClick")
        Raise(game.Timer1, "Tick")
    End Sub

    ''' <summary>Digs until the hunt is over and returns the number of digs.</summary>
    Protected Shared Function PlayHunt(game As frmDeathValley) As Integer
        Dim digs As Integer
        Do
            Dig(game)
            digs += 1
        Loop Until game.lblHuntOver.Visible OrElse digs > 13
        Return digs
    End Function

    ''' <summary>The summary rows that hold a find: name, size and value in dollars.</summary>
    Protected Shared Function Listed(game As frmDeathValley) As List(Of Tuple(Of String, String, Integer))
        Dim rows As New List(Of Tuple(Of String, String, Integer))
        For i = 1 To 13
            Dim name As Control = game.Controls.Find("lblTreasure" & i, True)(0)
            If name.Text <> "---" Then
                rows.Add(Tuple.Create(name.Text, game.Controls.Find("lblTreasure" & i & "Size", True)(0).Text,
                                      Dollars(game.Controls.Find("lblTreasure" & i & "Value", True)(0).Text)))
            End If
        Next
        Return rows
    End Function

    Protected Shared Function Dollars(text As String) As Integer
        Return CInt(text.Replace("$", "").Replace(",", ""))
    End Function
End Class
