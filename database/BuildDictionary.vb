' Builds the dictionary database from a word list, one word a line:
'   mono BuildDictionary.exe WORDLIST DATABASE
' SOWPODS2 gets each word with its WordValue, the sum of its Scrabble tile values, and its
' WordLength; Anagram_Match starts empty.
Imports Mono.Data.Sqlite

Public Module BuildDictionary
    ' The tile values of the letters A to Z.
    Private ReadOnly TileValues() As Integer = {1, 3, 3, 2, 1, 4, 2, 4, 1, 8, 5, 1, 3, 1, 1, 3, 10, 1, 1, 1, 1, 4, 4, 8, 4, 10}

    Public Function Main(ByVal args() As String) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: mono BuildDictionary.exe WORDLIST DATABASE")
            Return 2
        End If
        Build(args(0), args(1))
        Return 0
    End Function

    Public Sub Build(ByVal wordList As String, ByVal database As String)
        Dim Schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(BuildDictionary).Assembly.Location), "schema.sql")
        IO.File.Delete(database)
        Using Connection As New SqliteConnection("Data Source=" & database & ";Version=3")
            Connection.Open()
            Using Create As New SqliteCommand(IO.File.ReadAllText(Schema), Connection)
                Create.ExecuteNonQuery()
            End Using
            Using Transaction As SqliteTransaction = Connection.BeginTransaction(),
                  Insert As New SqliteCommand("INSERT INTO SOWPODS2 (Word, WordValue, WordLength) VALUES (@Word, @WordValue, @WordLength)", Connection, Transaction)
                For Each Line As String In IO.File.ReadLines(wordList)
                    Dim Word As String = Line.Trim().ToUpperInvariant()
                    If Word = "" Then Continue For
                    Dim Value As Integer = 0
                    For Each Letter As Char In Word
                        Value += TileValues(AscW(Letter) - AscW("A"c))
                    Next
                    Insert.Parameters.Clear()
                    Insert.Parameters.AddWithValue("@Word", Word)
                    Insert.Parameters.AddWithValue("@WordValue", Value)
                    Insert.Parameters.AddWithValue("@WordLength", Word.Length)
                    Insert.ExecuteNonQuery()
                Next
                Transaction.Commit()
            End Using
        End Using
    End Sub
End Module
