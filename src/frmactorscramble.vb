' A name-unscrambling guessing game. Load fills the name pool and copies label and background
' colors from frmconfiguration. Select picks a random name, keeps it in tempword and shows a
' shuffled copy in lblscrambled. Guess checks the textbox against tempword. Before any Select,
' tempword is Nothing, so every guess is reported incorrect.
Imports System.Text
Public Class frmactorscramble
    ''' <summary>
    ''' Pool of answers, filled in Load and indexed at random by btnSelect_Click.
    ''' </summary>
    Private lstWords As New List(Of String)
    ''' <summary>
    ''' The unshuffled answer for the current round, which btnGuess_Click compares against.
    ''' </summary>
    Private tempword As String
    ''' <summary>
    ''' One Random instance serves both name picking and shuffling, so successive calls continue one
    ''' sequence instead of each creating a new generator.
    ''' </summary>
    Private rndm As New Random
    ''' <summary>
    ''' The form is hidden rather than closed, so its list, colors and current answer are still
    ''' there the next time it is shown.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Frmmain.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Builds a random permutation by drawing one remaining character at a time without
    ''' replacement, so each character of s appears exactly once. The result can equal the input,
    ''' and an empty string returns empty.
    ''' </summary>
    Private Function ScrambleWord(s As String) As String
        Dim ltrs As List(Of Char)
        Dim cnt, ndx As Integer
        Dim sbWord As New StringBuilder
        ' Shuffles a separate character list, so removals do not touch s.
        ltrs = s.ToList
        ' The upper bound is evaluated once at loop entry, so the loop runs once per original
        ' character even though ltrs shrinks.
        For cnt = 0 To ltrs.Count - 1
            ' The upper bound of Next is exclusive and ltrs shrinks each pass, so the index is
            ' always valid. For "abc" the draws range over 0 to 2, then 0 to 1, then 0 only.
            ndx = rndm.Next(0, ltrs.Count)
            sbWord.Append(ltrs(ndx))
            ltrs.RemoveAt(ndx)
        Next
        Return sbWord.ToString
    End Function

    Private Sub frmactorscramble_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lstWords.AddRange({"Skeet Ulrich", "Lennie James", "Ashley Scott", "Kenneth Mitchell", "Brad Beyer", "April Parker-Jones", "Alicia Coppola", "Pamela Reed", "Bob Stephenson", "Gerald McRaney", "Clare Carey", "Richard Speight Jr", "Michael Gaston", "Erik Knudsen", "Shoshannah Stern", "Sprague Grayden", "Candace Bailey", "Darby Stanchfield", "Sterling Ardrey", "Jazz Raycole", "Beth Grant", "David Meunier", "Christopher Wiehl", "Aasif Mandvi", "Timothy Omundson", "Esai Morales", "Shiloh Fernandez", "James Remar", "Daniel Benzali", "D.B. Sweeney", "Emily Rose", "Siena Goines", "Kristen Rodriguez", "Clayne Crawford", "Chris Kramer", "Dan Sachoff", "Geno Monteiro", "Vic Polizos", "Mackenzie Hannigan", "Adam Donshik", "Ron Bottitta", "Patrick Rowe", "Dustin Seavey", "Beau Dremann", "Jason Collins", "Joseph Castanon", "Joey King", "David Huddleston", "Erin Daniels", "Andrew Borba", "Ned Bellamy", "Erica Tazel", "Cari Zoch", "Chris Foreman", "Chet Grissom", "Glenn Davis", "Michael Rubenstone", "Musashi Alexander", "Stevie Wash Jr", "Theo Rossi", "Leon Russom", "Jeffrey Vincent Parise", "Doug Spinuzza", "Xiaobin Jiang", "Ariel Winter", "Robert C. Koch", "Marlene Forte", "John M. Jackson", "George Newbern", "Kyle Bornheimer", "Mark Adair-Rios", "Kevin Fry", "Lance Guest", "Maurice Godin", "Brad Fleischer", "Jamie Hector", "Brad Raider", "John Diehl", "James Ransone", "Ned Schmidtke", "Brian Tee", "Alex Carter", "Christopher Darga", "James MacDonald", "Terry Maratos", "Paul Terrell Clayton", "Chris Dinh", "James Parks", "Mandy June Turpin", "Dominic Hoffman", "James Devoti", "Matthew Taylor", "Bruce Bohne", "Sandy Martin", "Michael Broderick", "Carlos Ragas", "James Eckhouse", "Butch Hammett", "Yvans Jourdain", "Jonno Roberts", "Rob Reinis", "Emily Swallow", "Warren Sweeney", "Abigail Marlowe", "Jamieson Rhyme", "M.J. Karmi", "Erica Munoz", "Anson Scoviller", "Titus Welliver", "Joshua Wheeler", "Michael 'Mick' Harrity", "Russ Hunt", "David Paluck", "Aaron Hendry", "Taylor Nichols", "Scott Michael Morgan", "Rob Swanson", "Ryan Tutton", "Libby West", "Mac Brandtv", "Roxana Brusso", "Nick Hoffa", "Robert Maffia", "Tim Barraco", "Milby Barron", "Joe Bucaro", "Mia Ford", "Jerry Giles", "Dennis W. Hall", "Dalton Smith", "Ronnie Steadman", "Rick Federman", "Dylan Kenin", "David Michie", "Elizabeth Pan", "Bill Tangradi", "Thomas Bankowski", "Julia Flint", "Chad Christopher", "Janet Hoskins", "Tripp Pickell", "Mark Engelhardt", "Debbie Jaffe", "Laura Leyva", "Craig Patton", "Robert Dolan", "Kassim Osgood", "Tim Sitarz", "Jim Klock", "Brett Lynch", "Reid Godshaw", "Al Vicente", "Brian Silverman", "Patrick Wymore", "Mitch Baker", "Hailey McCann", "Robert Thomas Preston", "Link Baker", "Nathan G. Johnson", "Jeffrey De Serrano", "Holt Boggs", "Todd Giebenhain", "Joel Lambert", "John Dalton", "Derek L. Macklin", "Madison Pettis", "Germaine De Leon", "Thom Williams", "Helena Barrett", "Princess Lucaj", "Jaime Zevallos", "Carlos Lacamara", "Devon Read", "Mike Cochrane", "Retson Ross", "Ryan Coughlin", "John Tremaine", "Ben Shields", "Xander Berkeley", "Alexander Kanellakos", "Remy Beland", "Sean Bunch", "Juan Jose Dubon", "Corey Fryia", "Michael Hexum", "Eddie Mariano", "Sean Delon", "Hannah Baker", "Dan Braun", "Dawson Dunbar", "Stephen Hibbert", "Geffri Maya Hightower", "A.J. Holyfield", "Robert Jones", "Ken-Ali", "Christian Lanz", "Natasha Leigh", "Carl McDowell", "Nora Paradiso", "Angie Rutan", "Arne Starr", "Tiffany Thornton", "Kyle Agnew", "David Black", "David E. Brown", "Matthew Herington", "Elijah Long", "Dennis Nusbaum", "David Pearl", "Randolph Scott", "Eric Shackelford", "Nick Wall", "Greg Williams", "Rick Williamson", "Jim Broadwater", "Steve Cameron", "Michael Lee", "Franklin Ruehl"})
        ' Colors are read from the configuration form's color objects when this form loads, not on
        ' later rounds.
        lblscrambled.BackColor = frmconfiguration.LBSColor.Color
        lblscrambled.ForeColor = frmconfiguration.FSColor.Color
        BackColor = frmconfiguration.BGSColor.Color

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        ' The exclusive upper bound yields indexes 0 to Count-1. The same name can be picked again
        ' in a later round.
        tempword = lstWords(rndm.Next(0, lstWords.Count))
        lblscrambled.Text = ScrambleWord(tempword)
    End Sub

    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        ' String.Equals compares ordinally and case-sensitively. Only the guess is trimmed, so
        ' letter case, inner spacing and punctuation must match the stored name exactly.
        If String.Equals(tbguess.Text.Trim, tempword) Then
            MessageBox.Show("Correct", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Incorrect", "Word Guess", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
