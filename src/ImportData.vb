Option Explicit On

Imports System.IO

Public Class ImportData

    'With this new class (3/4/2006), the main form uses THIS class
    '   to store data in the import file before it writes it to the
    '   database file.  This class will "parse" the language file
    '   into workable sections (stacks and words).

    Private Class StackClass
        ''' <summary>
        ''' One stack to be created. Words holds WordClass items in file order, which sets their
        ''' insert order.
        ''' </summary>
        Public Name, Language, Comments As String
        Public Words As ArrayList

        Sub New()
            Words = New ArrayList
        End Sub

        Sub New(ByVal inName As String, ByVal inLanguage As String, ByVal inComments As String)
            Words = New ArrayList
            Name = inName
            Language = inLanguage
            Comments = inComments
        End Sub

        Public Sub AddWord(ByVal English As String, ByVal Foreign As String)
            Words.Add(New WordClass(English, Foreign))
        End Sub

        Public Sub AddWord(ByVal word As WordClass)
            Words.Add(word)
        End Sub

        Public Function WordCount() As Long
            Return Words.Count
        End Function
    End Class

    ''' <summary>
    ''' One word pair and the learned and mastered flags read from the file; both flags default
    ''' to False.
    ''' </summary>
    Private Class WordClass
        Public English, Foreign As String
        Public import_Learned As Boolean = False
        Public import_Mastered As Boolean = False

        Sub New(ByVal inEnglish As String, ByVal inForeign As String)
            English = inEnglish
            Foreign = inForeign
        End Sub
    End Class

    ''' <summary>
    ''' Holds StackClass items. LoadImport clears and fills it, and FoldIntoDatabase empties it.
    ''' A second fold without a new load inserts nothing.
    ''' </summary>
    Private Stacks As New ArrayList

    ''' <summary>
    ''' Reads a delimited file whose first line names the columns and groups its rows into
    ''' stacks. Returns False after showing a message box, rather than throwing.
    ''' </summary>
    Public Function LoadImport(ByVal filename As String, _
            ByVal Stackname As String, _
            ByVal delim As String, _
            Optional ByVal fallbackStackLanguage As String = "Unknown", _
            Optional ByVal fallbackStackComment As String = "") As Boolean
        'this returns '=TRUE if load was successful.

        'if the file cannot be loaded, then catch the error and display nice message

        'open the file to import
        Dim importFile As TextReader = Nothing

        Try
            'clear the stacks we have in our array for importing
            Stacks.Clear()

            Try
                ' True lets the reader detect the encoding from a byte order mark.
                importFile = New StreamReader(filename, True)
            Catch ex As Exception
                MsgBox(frmVocabTrainer.GeneralStrings.GetString("CouldNotImportLONG") & vbNewLine & vbNewLine & _
                        "Please close any other program using the file and try again.", MsgBoxStyle.Exclamation, frmVocabTrainer.GeneralStrings.GetString("CouldNotImport"))
                Return False
            End Try

            'storage variable for the line we are reading (which will
            '   be used to create a new word
            Dim line As String

            'read the first line from the file to determine the structure
            '   of the rest of the file
            line = importFile.ReadLine

            'parse out the header
            Dim headers() As String = line.Split(CChar(delim))
            ' -1 means the header was not found. Only the English and foreign columns are
            ' required.
            Dim stackname_col As Integer = -1
            Dim stacklanguage_col As Integer = -1
            Dim comment_col As Integer = -1
            Dim eng_col As Integer = -1
            Dim for_col As Integer = -1
            Dim learned_col As Integer = -1
            Dim mastered_col As Integer = -1

            Dim headername As String

            Dim hi As Integer

            'compares the ith header with the possible names for the
            '   columns.
            For hi = 0 To headers.Length - 1
                ' Headers are trimmed and lowercased before matching. If two headers match the
                ' same column, the later one wins.
                headername = headers(hi).Trim.ToLower
                If headername = "stack" Or headername = "stackname" Then
                    stackname_col = hi
                ElseIf headername = "lang" Or headername = "language" Then
                    stacklanguage_col = hi
                ElseIf headername = "english" Or headername = "eng" Or headername = "l1" Then
                    eng_col = hi
                ElseIf headername = "foreign" Or headername = "for" Or _
                        headername = "foriegn" Or _
                        headername = "spanish" Or _
                        headername = "russian" Or _
                        headername = "portuguese" Or _
                        headername = "french" Or _
                        headername = "latin" Or _
                        headername = "italian" Or _
                        headername = "l2" Or _
                        headername = "target" Then
                    for_col = hi
                ElseIf headername = "comment" Or headername = "comments" Or _
                        headername = "note" Or headername = "notes" Then
                    comment_col = hi
                ElseIf headername = "learned" Then
                    learned_col = hi
                ElseIf headername = "mastered" Then
                    mastered_col = hi
                End If
            Next

            'if the columns could not all be found, then error.
            If eng_col = -1 Then
                ' The reader is closed before each early return on a missing column.
                importFile.Close()
                MsgBox(frmVocabTrainer.GeneralStrings.GetString("NoL1ColumnLONG"), MsgBoxStyle.Critical, frmVocabTrainer.GeneralStrings.GetString("NoL1Column"))
                Return False
            End If

            If for_col = -1 Then
                importFile.Close()
                MsgBox(frmVocabTrainer.GeneralStrings.GetString("NoL2ColumnLONG"), MsgBoxStyle.Critical, frmVocabTrainer.GeneralStrings.GetString("NoL2Column"))
                Return False
            End If

            'read the first line of actual data
            line = importFile.ReadLine

            ' Blank or whitespace-only lines are skipped.
            While Not line Is Nothing
                'if the line is empty, skip it.
                If (line.Trim = "") Then
                    GoTo nextIteration
                End If

                'data to parse
                Dim data() As String = line.Split(CChar(delim))

                'if the row is too short to hold both words, then skip this line
                If data.Length <= Math.Max(eng_col, for_col) Then
                    GoTo nextIteration
                End If

                'create a new word and set stack settings
                Dim w As New WordClass(data(eng_col), data(for_col))

                Dim bAddedToExisting As Boolean = False
                Dim bAddedToNew As Boolean = False

                Dim StackLanguage As String
                Dim StackComment As String
                Dim WordStackName As String

                ' Language, comment and stack name are read per row. A missing column, or a
                ' row too short to reach it, falls back to the arguments.
                If stacklanguage_col = -1 Then
                    StackLanguage = fallbackStackLanguage
                Else
                    If data.Length <= stacklanguage_col Then
                        StackLanguage = fallbackStackLanguage
                    Else
                        StackLanguage = data(stacklanguage_col)
                    End If
                End If

                If comment_col = -1 Then
                    StackComment = fallbackStackComment
                Else
                    If data.Length <= comment_col Then
                        StackComment = fallbackStackComment
                    Else
                        StackComment = data(comment_col)
                    End If
                End If

                If stackname_col = -1 Then
                    WordStackName = Stackname
                Else
                    If data.Length <= stackname_col Then
                        WordStackName = Stackname
                    Else
                        WordStackName = data(stackname_col)
                    End If
                End If

                'handle Learned/Mastered flags
                Try
                    ' Learned and mastered share one Try. If the row is too short to reach the
                    ' learned cell, the mastered cell is never read for that row.
                    If learned_col <> -1 Then
                        ' A cell sets the flag unless it is empty, zero, "no" or "false" (in any
                        ' case). Only a numeric cell is converted, so text such as "yes" sets it.
                        If ((Not IsNumeric(data(learned_col).Trim) OrElse CDbl(data(learned_col).Trim) <> 0) And _
                                data(learned_col).Trim <> "" And _
                                data(learned_col).Trim.ToLower <> "no" And _
                                data(learned_col).Trim.ToLower <> "false") Then
                            w.import_Learned = True
                        End If
                    End If

                    If mastered_col <> -1 Then
                        If ((Not IsNumeric(data(mastered_col).Trim) OrElse CDbl(data(mastered_col).Trim) <> 0) And _
                                data(mastered_col).Trim <> "" And _
                                data(mastered_col).Trim.ToLower <> "no" And _
                                data(mastered_col).Trim.ToLower <> "false") Then
                            w.import_Mastered = True
                        End If
                    End If
                Catch
                    'whatever.  the data wasn't correct
                End Try

                'determine which stack it belongs to
                AttemptAddWord(Stacks, WordStackName, w, StackLanguage, StackComment)

' Both skip paths jump here so that the next line is still read. Otherwise the loop would never
' end.
nextIteration:
                'get next line
                line = importFile.ReadLine
            End While

            importFile.Close()

            Return True
        Catch ex As Exception
            If Not importFile Is Nothing Then importFile.Close()
            MsgBox("A problem was encountered while importing the data." & _
                    vbNewLine & vbNewLine & _
                    "If you would like, you may e-mail the file to help@support.example for assistance.", MsgBoxStyle.Exclamation, "Problem Encountered")
            Return False
        End Try
    End Function

    Private Sub AttemptAddWord(ByRef stacks As ArrayList, _
        ByVal StackName As String, _
        ByVal NewWord As WordClass, _
        ByVal language As String, _
        ByVal comment As String)

        Dim i As Integer

        For i = 0 To stacks.Count - 1
            ' Stacks are matched on name and language, ignoring case. A stack keeps the
            ' comment from the first row that created it; comments on later rows of the same
            ' stack are ignored.
            If stacks.Item(i).Name.ToLower = StackName.ToLower And _
                    stacks.Item(i).Language.ToLower = language.ToLower Then
                stacks.Item(i).AddWord(NewWord)

                Exit Sub
            End If
        Next

        'if we reached here, then the stack was not found.
        Dim newStack As New StackClass(StackName, language, comment)
        newStack.AddWord(NewWord)

        stacks.Add(newStack)
    End Sub

    ''' <summary>
    ''' Writes every loaded stack and its words through VocabDB, which must already be open.
    ''' </summary>
    Public Sub FoldIntoDatabase(ByVal AutoSplitAt25 As Boolean, _
            ByVal VocabDB As OleDb.OleDbConnection, _
            Optional ByRef NumberStacksAdded As Long = -1, _
            Optional ByRef NumberWordsAdded As Long = -1)
        'the Stacks arraylist stores all of the data to be added to the
        '   database.

        Dim TotalWordsAdded As Long = 0
        Dim TotalStacksAdded As Long = 0

        'for each stack we have:
        Dim StackNum As Integer
        For StackNum = 0 To Stacks.Count - 1
            'create the stack in the database
            Dim itemcmd As New OleDb.OleDbCommand("INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES (@NAME, @LANG, @CMNT)", VocabDB)
            ' A stack field that is Nothing is sent as an empty string, so the parameter
            ' always carries a value.
            itemcmd.Parameters.AddWithValue("@NAME", If(CStr(Stacks.Item(StackNum).Name), ""))
            itemcmd.Parameters.AddWithValue("@LANG", If(CStr(Stacks.Item(StackNum).Language), ""))
            itemcmd.Parameters.AddWithValue("@CMNT", If(CStr(Stacks.Item(StackNum).Comments), ""))

            ' ExecuteNonQuery returns the rows affected, so the totals count rows actually
            ' inserted.
            TotalStacksAdded += itemcmd.ExecuteNonQuery

            'get the ID of the new stack record
            Dim getIDcmd As New OleDb.OleDbCommand("SELECT MAX(ID) FROM Stacks", VocabDB)
            ' The new stack is taken to be the row with the highest ID. Nothing else may
            ' insert into Stacks between the INSERT and this SELECT, or the words would attach
            ' to the wrong stack.
            Dim stackID As Long = CLng(getIDcmd.ExecuteScalar())

            'for each word we have:
            If AutoSplitAt25 And Stacks.Item(StackNum).words.count > 25 Then
                'autosplit at 25 is turned on.

                Dim stackSplitNumber As Integer

                stackSplitNumber = 1

                Dim CurrentWordInStack As Integer
                For CurrentWordInStack = 0 To Stacks.Item(StackNum).words.count - 1
                    'insert the word at that stack
                    'if the current word number has a modulus of 25
                    'and its not 0, then create a new stack and add that
                    'word to the new stack

                    If (CurrentWordInStack Mod 25 = 0) And (CurrentWordInStack <> 0) Then
                        stackSplitNumber += 1

                        Dim stackSplitnumberFormatted As String = _
                            stackSplitNumber.ToString("00")

                        'if the word is a multiple of 25, create a new stack
                        itemcmd = New OleDb.OleDbCommand("INSERT INTO Stacks (Name, StackLanguage, Comments) VALUES (@NAME, @LANG, @CMNT)", VocabDB)
                        ' & treats a Nothing name as an empty string, so no fallback is needed
                        ' here.
                        itemcmd.Parameters.AddWithValue("@NAME", CStr(Stacks.Item(StackNum).Name) & " part " & stackSplitnumberFormatted)
                        itemcmd.Parameters.AddWithValue("@LANG", If(CStr(Stacks.Item(StackNum).Language), ""))
                        itemcmd.Parameters.AddWithValue("@CMNT", If(CStr(Stacks.Item(StackNum).Comments), ""))

                        TotalStacksAdded += itemcmd.ExecuteNonQuery

                        'get the ID of the new stack record
                        getIDcmd = New OleDb.OleDbCommand("SELECT MAX(ID) FROM Stacks", VocabDB)
                        ' stackID is replaced before this word is inserted, so word 25, 50 and
                        ' so on opens the new part.
                        stackID = CLng(getIDcmd.ExecuteScalar())

                        'now insert this word. the RIGHT way.
                        'INSERT THE WORD

                        Dim wordInsertCMD As New OleDb.OleDbCommand("INSERT INTO Words (StackID, English, Target, Learned, Mastered, ShownBefore) VALUES (@SID, @ENGL, @FORE, @LRND, @MSTRD, @SHWN)", VocabDB)

                        ' OleDb binds parameters by position, not by name. The AddWithValue
                        ' calls must stay in the same order as the VALUES list.
                        wordInsertCMD.Parameters.AddWithValue("@SID", stackID)
                        wordInsertCMD.Parameters.AddWithValue("@ENGL", Stacks.Item(StackNum).words.item(CurrentWordInStack).English)
                        wordInsertCMD.Parameters.AddWithValue("@FORE", Stacks.Item(StackNum).words.item(CurrentWordInStack).Foreign)

                        'shown before/leaned/mastered handling:

                        wordInsertCMD.Parameters.AddWithValue("@LRND", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))
                        wordInsertCMD.Parameters.AddWithValue("@MSTRD", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered, "1", "0"))

                        'if mastered is set, then so is shown before.

                        wordInsertCMD.Parameters.AddWithValue("@SHWN", _
                            IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered Or _
                            Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))

                        TotalWordsAdded += wordInsertCMD.ExecuteNonQuery

                    Else
                        'the stack is autosplit. however, we are still in the
                        '   current stack (up to 25 words), so insert as normal

                        ' insert the word at that stack
                        Dim wordInsertCMD As New OleDb.OleDbCommand("INSERT INTO Words (StackID, English, Target, Learned, Mastered, ShownBefore) VALUES (@SID, @ENGL, @FORE, @LRND, @MSTRD, @SHWN)", VocabDB)

                        wordInsertCMD.Parameters.AddWithValue("@SID", stackID)
                        wordInsertCMD.Parameters.AddWithValue("@ENGL", Stacks.Item(StackNum).words.item(CurrentWordInStack).English)
                        wordInsertCMD.Parameters.AddWithValue("@FORE", Stacks.Item(StackNum).words.item(CurrentWordInStack).Foreign)

                        wordInsertCMD.Parameters.AddWithValue("@LRND", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))
                        wordInsertCMD.Parameters.AddWithValue("@MSTRD", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered, "1", "0"))

                        'if mastered is set, then so is shown before.

                        wordInsertCMD.Parameters.AddWithValue("@SHWN", _
                            IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered Or _
                            Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))

                        TotalWordsAdded += wordInsertCMD.ExecuteNonQuery

                    End If
                Next

            Else
                'autosplit at 25 = off
                'for each word, insert it into the database
                Dim CurrentWordInStack As Integer
                For CurrentWordInStack = 0 To Stacks.Item(StackNum).words.count - 1
                    'insert the word at that stack
                    Dim wordInsertCMD As New OleDb.OleDbCommand("INSERT INTO Words (StackID, English, Target, Learned, Mastered, ShownBefore) VALUES (@SID, @ENGL, @FORE, @LRND, @MSTRD, @SHWN)", VocabDB)

                    wordInsertCMD.Parameters.AddWithValue("@SID", stackID)
                    wordInsertCMD.Parameters.AddWithValue("@ENGL", Stacks.Item(StackNum).words.item(CurrentWordInStack).English)
                    wordInsertCMD.Parameters.AddWithValue("@FORE", Stacks.Item(StackNum).words.item(CurrentWordInStack).Foreign)

                    wordInsertCMD.Parameters.AddWithValue("@LRND", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))
                    wordInsertCMD.Parameters.AddWithValue("@MSTRD", IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered, "1", "0"))

                    'if mastered is set, then so is shown before.

                    wordInsertCMD.Parameters.AddWithValue("@SHWN", _
                            IIf(Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Mastered Or _
                            Stacks.Item(StackNum).words.item(CurrentWordInStack).import_Learned, "1", "0"))

                    TotalWordsAdded += wordInsertCMD.ExecuteNonQuery

                Next

            End If

            'clear this stacks words to save memory
            Stacks.Item(StackNum).words.Clear()
        Next

        'clear the stacks arraylist
        Stacks.Clear()

        'set total numbers added if applicable
        If NumberStacksAdded <> -1 Then
            NumberStacksAdded = TotalStacksAdded
        End If

        If NumberWordsAdded <> -1 Then
            NumberWordsAdded = TotalWordsAdded
        End If

        'that's it. we are done
    End Sub

End Class
