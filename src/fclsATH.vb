' Keeps a ten-row all-time high score table in a text file and on the form. LoadATH parses the
' file into the athName and athScore arrays, LineUpScores copies those arrays onto the name and
' score controls, and WelcomeNew inserts a new score into the controls and writes them back
' through saveATH. Once LineUpScores has run, the controls hold the table, so WelcomeNew and
' saveATH read and write only the controls. Trigger has two uses: after LineUpScores or WelcomeNew
' it holds the tenth-place score, and when the form loads with NewMember set it is the score to
' insert. The file is four header lines, then "| name" ten times, a "~", then "| score" ten times.
Imports System.IO

Public Class fclsATH
    ''' <summary>
    ''' Folder that holds ATH.txt; every read and the save build the path by appending the file name
    ''' to it.
    ''' </summary>
    Private Const sourceDir As String = "C:\Program Files\PrinoRex Simon\"
    ''' <summary>
    ''' For a file written by saveATH, index 0 stays unused, because Slot is raised to 1 before the
    ''' first character is stored; slots 1 to 10 are the ranks, top first.
    ''' </summary>
    Private athName(0 To 10) As String
    ''' <summary>
    ''' Scores are kept as text, so assigning 0 during padding stores "0" by implicit conversion.
    ''' </summary>
    Private athScore(0 To 10) As String
    Public Trigger As Short
    ''' <summary>
    ''' When True at load, the form inserts Trigger as a new entry; WelcomeNew clears it first, so a
    ''' later load does not insert the same score again.
    ''' </summary>
    Public NewMember As Boolean = False

    ''' <summary>
    ''' Asks for a name, drops the "|" and "~" that mark the saved file's fields, and cuts it to 20
    ''' characters. Cancel gives an empty string, so the entry can be blank.
    ''' </summary>
    Private Function getName()
        Dim Message As String
        Dim Title As String
        Dim DefaultValue As String
        Dim myValue As String

        ' Set prompt.
        Message = "Please enter your name (max 20 chars)"
        ' Set title.
        Title = "Your Score is an All Time High !!!"
        ' Set default value.
        DefaultValue = " "

        ' Display message, title, and default value.
        myValue = InputBox(Message, Title, DefaultValue)
        myValue = myValue.Replace("|", "").Replace("~", "")

        If myValue.Length > 20 Then
            Return (myValue.Substring(0, 20))
        End If
        Return (myValue)

    End Function

    ''' <summary>
    ''' Select Case takes the first row whose current score is strictly below Score, moves that row
    ''' and every row under it down by one (the old tenth row is lost), asks for a name, and
    ''' highlights the new row. With rows 50, 40, 30, a score of 35 fails the first two tests and
    ''' lands in row 3, pushing 30 to row 4; a tie with 40 also lands below the 40. A score not
    ''' above row 10 matches no case, so the table is unchanged but still saved. The score controls
    ''' must already hold numbers, since each case converts them with CShort.
    ''' </summary>
    Private Sub WelcomeNew(ByVal Score As Short)
        NewMember = False
        Select Case Score
            Case Is > (CShort(athScore01.Text))
                ' Copies run from the bottom up, so each row is read before it is overwritten.
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = athName05.Text
                athScore06.Text = athScore05.Text
                athName05.Text = athName04.Text
                athScore05.Text = athScore04.Text
                athName04.Text = athName03.Text
                athScore04.Text = athScore03.Text
                athName03.Text = athName02.Text
                athScore03.Text = athScore02.Text
                athName02.Text = athName01.Text
                athScore02.Text = athScore01.Text
                athName01.Text = getName()
                athScore01.Text = Score
                athName01.BackColor = Color.Yellow
                athScore01.BackColor = Color.Yellow
            Case Is > (CShort(athScore02.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = athName05.Text
                athScore06.Text = athScore05.Text
                athName05.Text = athName04.Text
                athScore05.Text = athScore04.Text
                athName04.Text = athName03.Text
                athScore04.Text = athScore03.Text
                athName03.Text = athName02.Text
                athScore03.Text = athScore02.Text
                athName02.Text = getName()
                athScore02.Text = Score
                athName02.BackColor = Color.Yellow
                athScore02.BackColor = Color.Yellow
            Case Is > (CShort(athScore03.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = athName05.Text
                athScore06.Text = athScore05.Text
                athName05.Text = athName04.Text
                athScore05.Text = athScore04.Text
                athName04.Text = athName03.Text
                athScore04.Text = athScore03.Text
                athName03.Text = getName()
                athScore03.Text = Score
                athName03.BackColor = Color.Yellow
                athScore03.BackColor = Color.Yellow
            Case Is > (CShort(athScore04.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = athName05.Text
                athScore06.Text = athScore05.Text
                athName05.Text = athName04.Text
                athScore05.Text = athScore04.Text
                athName04.Text = getName()
                athScore04.Text = Score
                athName04.BackColor = Color.Yellow
                athScore04.BackColor = Color.Yellow
            Case Is > (CShort(athScore05.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = athName05.Text
                athScore06.Text = athScore05.Text
                athName05.Text = getName()
                athScore05.Text = Score
                athName05.BackColor = Color.Yellow
                athScore05.BackColor = Color.Yellow
            Case Is > (CShort(athScore06.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = athName06.Text
                athScore07.Text = athScore06.Text
                athName06.Text = getName()
                athScore06.Text = Score
                athName06.BackColor = Color.Yellow
                athScore06.BackColor = Color.Yellow
            Case Is > (CShort(athScore07.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = athName07.Text
                athScore08.Text = athScore07.Text
                athName07.Text = getName()
                athScore07.Text = Score
                athName07.BackColor = Color.Yellow
                athScore07.BackColor = Color.Yellow
            Case Is > (CShort(athScore08.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = athName08.Text
                athScore09.Text = athScore08.Text
                athName08.Text = getName()
                athScore08.Text = Score
                athName08.BackColor = Color.Yellow
                athScore08.BackColor = Color.Yellow
            Case Is > (CShort(athScore09.Text))
                athName10.Text = athName09.Text
                athScore10.Text = athScore09.Text
                athName09.Text = getName()
                athScore09.Text = Score
                athName09.BackColor = Color.Yellow
                athScore09.BackColor = Color.Yellow
            Case Is > (CShort(athScore10.Text))
                athName10.Text = getName()
                athScore10.Text = Score
                athName10.BackColor = Color.Yellow
                athScore10.BackColor = Color.Yellow
        End Select

        ' Trigger becomes the new tenth-place score, the value a later score must beat to enter,
        ' and then the whole table is rewritten to the file.
        Trigger = athScore10.Text
        saveATH()
    End Sub


    ''' <summary>
    ''' Reads the names one character at a time. It skips the header lines, then each "| " advances
    ''' Slot, and the characters that follow are appended to athName(Slot) until the next "|" or the
    ''' "~" that ends the names. For "| Ann| Bo~", the first pass reads "|", " " and "A" and sets
    ''' Slot to 1; "Ann" then fills slot 1 and "Bo" fills slot 2. Characters are added to whatever
    ''' the slot already holds.
    ''' </summary>
    Private Sub getATHnames()
        Dim Indicator As Int32
        Dim Slot As Short = 0
        Dim InFile As StreamReader

        InFile = File.OpenText(sourceDir & "ATH.txt")

        ' The four reads match the four header lines that saveATH writes; the two counts must
        ' change together.
        InFile.ReadLine()
        InFile.ReadLine()
        InFile.ReadLine()
        InFile.ReadLine()


        Indicator = InFile.Read()

        While Indicator <> -1
            ' "| " starts each field. The second Read takes the character after it, which is
            ' appended below, or is the "|" of the next field when this one is blank.
            While ChrW(Indicator) = "|"
                Indicator = InFile.Read()
                Indicator = InFile.Read()
                Slot = Slot + 1
            End While

            ' Stopping at "~" keeps the score section out of the names, and the Slot test keeps
            ' writes inside the array.
            If ChrW(Indicator) = "~" Or Slot > 10 Then
                InFile.Close()
                Exit Sub
            End If

            If Indicator <> -1 Then

                athName(Slot) = athName(Slot) & ChrW(Indicator)

                Indicator = InFile.Read()
            End If
        End While

        InFile.Close()
    End Sub
    ''' <summary>
    ''' Opens the file again and scans from the start for "~", so the header and the names are
    ''' passed over without counting lines. After that, the same "| " stepping fills athScore from
    ''' slot 1. For a file ending "~| 12| 7", slots 1 and 2 get "12" and "7", and slots 3 to 10 are
    ''' padded below.
    ''' </summary>
    Private Sub getATHscores()
        Dim Indicator As Int32
        Dim Slot As Short = 0
        Dim InFile As StreamReader

        InFile = File.OpenText(sourceDir & "ATH.txt")

        Indicator = InFile.Read()

        ' getName strips "~" from names and the header text has none, so in a file written by
        ' saveATH the first "~" is the separator.
        While ChrW(Indicator) <> "~"
            Indicator = InFile.Read()
            If Indicator = -1 Then
                'If the file ends at the end of the names stuff, the ATH scores are set to 0 and the matadata is screwed!
                InFile.Close()
                While Slot < 11
                    athScore(Slot) = 0
                    Slot = Slot + 1
                End While
                Exit Sub
            End If
        End While

        ' Indicator is now the character after "~", which is the "|" that opens the first score.
        Indicator = InFile.Read()
        While Indicator <> -1
            If ChrW(Indicator) = "|" Then
                Indicator = InFile.Read()
                Indicator = InFile.Read()
                Slot = Slot + 1
            End If

            If Slot > 10 Then
                InFile.Close()
                Exit Sub
            End If

            If Indicator <> -1 Then
                athScore(Slot) = athScore(Slot) & ChrW(Indicator)
                Indicator = InFile.Read()
            End If
        End While

        ' After the last field, Slot is the last one filled. The slots after it are padded with
        ' "0", and nothing is padded when all ten were read.
        Slot = Slot + 1

        While Slot < 11
            athScore(Slot) = 0
            Slot = Slot + 1
        End While
        InFile.Close()
    End Sub
    ''' <summary>
    ''' Copies array slots 1 to 10 onto the ten name and score controls and sets Trigger from the
    ''' tenth score. It must run after LoadATH, because WelcomeNew and saveATH work only from these
    ''' controls.
    ''' </summary>
    Public Sub LineUpScores()
        athName01.Text = athName(1)
        athName02.Text = athName(2)
        athName03.Text = athName(3)
        athName04.Text = athName(4)
        athName05.Text = athName(5)
        athName06.Text = athName(6)
        athName07.Text = athName(7)
        athName08.Text = athName(8)
        athName09.Text = athName(9)
        athName10.Text = athName(10)

        athScore01.Text = athScore(1)
        athScore02.Text = athScore(2)
        athScore03.Text = athScore(3)
        athScore04.Text = athScore(4)
        athScore05.Text = athScore(5)
        athScore06.Text = athScore(6)
        athScore07.Text = athScore(7)
        athScore08.Text = athScore(8)
        athScore09.Text = athScore(9)
        athScore10.Text = athScore(10)

        Trigger = athScore(10)

    End Sub

    ''' <summary>
    ''' A missing or empty file leaves the names as they are and sets all ten scores to "0".
    ''' Otherwise the file is opened only to peek for content and is closed, and the two readers
    ''' then each reopen it, names first.
    ''' </summary>
    Public Sub LoadATH()

        ' Slot starts at 1, so index 0 is left alone, as the readers leave it.
        Dim Slot As Short = 1

        If Not File.Exists(sourceDir & "ATH.txt") Then

            While Slot < 11
                athScore(Slot) = 0
                Slot = Slot + 1
            End While
            Exit Sub
        End If

        Dim InFile As StreamReader
        InFile = File.OpenText(sourceDir & "ATH.txt")

        If InFile.Peek() = -1 Then
            InFile.Close()
            While Slot < 11
                athScore(Slot) = 0
                Slot = Slot + 1
            End While

            Exit Sub
        End If

        InFile.Close()

        getATHnames()
        getATHscores()

    End Sub

    ''' <summary>
    ''' Rewrites the whole file from the controls, and FileMode.Create replaces any old content. The
    ''' header must stay four lines because getATHnames skips exactly that many. The "| " prefix and
    ''' the "~" separator are what both readers step over; getName removes both characters from
    ''' names, so a field can never be mistaken for a separator.
    ''' </summary>
    Private Sub saveATH()
        Dim OutStream As IO.StreamWriter
        Dim MyFile As IO.FileStream


        ' The folder is created only when the file is absent; CreateDirectory does nothing if the
        ' folder already exists.
        If Not File.Exists(sourceDir & "ATH.txt") Then
            Directory.CreateDirectory(sourceDir)
        End If

        MyFile = New IO.FileStream(sourceDir & "ATH.txt", IO.FileMode.Create)
        OutStream = New IO.StreamWriter(MyFile)

        OutStream.WriteLine("CAUTION: Please do NOT make any changes to this file.")
        OutStream.WriteLine("Changes here may cause the program PrinoRex Simon to crash.")
        OutStream.WriteLine("If that happens, delete this file. High Scores will be erased but program should function normally again")
        OutStream.WriteLine("========================")

        OutStream.Write("| ")
        OutStream.Write(athName01.Text)
        OutStream.Write("| ")
        OutStream.Write(athName02.Text)
        OutStream.Write("| ")
        OutStream.Write(athName03.Text)
        OutStream.Write("| ")
        OutStream.Write(athName04.Text)
        OutStream.Write("| ")
        OutStream.Write(athName05.Text)
        OutStream.Write("| ")
        OutStream.Write(athName06.Text)
        OutStream.Write("| ")
        OutStream.Write(athName07.Text)
        OutStream.Write("| ")
        OutStream.Write(athName08.Text)
        OutStream.Write("| ")
        OutStream.Write(athName09.Text)
        OutStream.Write("| ")
        OutStream.Write(athName10.Text)
        ' The "~" follows the tenth name directly, with no space; getATHnames stops there and
        ' getATHscores starts there.
        OutStream.Write("~")
        OutStream.Write("| ")
        OutStream.Write(athScore01.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore02.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore03.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore04.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore05.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore06.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore07.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore08.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore09.Text)
        OutStream.Write("| ")
        OutStream.Write(athScore10.Text)

        ' Closing the writer flushes its buffered text to the file.
        OutStream.Close()
        MyFile.Close()

    End Sub

    Private Sub fclsATH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load inserts Trigger only when NewMember is set; otherwise the form just shows the table
        ' that LineUpScores filled.
        If NewMember Then
            WelcomeNew(Trigger)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing saves nothing, since WelcomeNew has already written any change.
        Me.Close()
    End Sub
End Class
