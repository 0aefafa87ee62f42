Imports System.Reflection

' wrscon.txt is relative and the working directory belongs to the whole process.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ' Starts Form1 as the program does, in a fresh working directory holding these settings lines.
    Private Shared Function StartIn(ParamArray lines() As String) As Form1
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        If lines.Length > 0 Then File.WriteAllLines("wrscon.txt", lines)
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Player(ByVal form As Form1) As AxWMPLib.AxWindowsMediaPlayer
        Return CType(form.Controls("AxWindowsMediaPlayer1"), AxWMPLib.AxWindowsMediaPlayer)
    End Function

    Private Shared Function Shown(ByVal form As Form1) As Integer
        Dim text = form.Controls("Label1").Text
        Return CInt(text.Substring(5, text.IndexOf(")"c) - 5))
    End Function

    <Fact>
    Public Sub FirstStartWritesDefaultsAndPlaysTheShownStation()
        Using form = StartIn()
            Assert.Equal({"0", "0", "0", "0", "0", "0", "0", "0", "0", "0", "0", "0", "50"}, File.ReadAllLines("wrscon.txt"))
            Dim urls = CType(GetType(Form1).GetField("staturl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), String())
            Assert.Equal(urls(Shown(form)), Player(form).URL)
            Assert.StartsWith("http", Player(form).URL)
            Assert.Equal(50, Player(form).settings.volume)
        End Using
    End Sub

End Class
