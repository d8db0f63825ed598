''' <summary>
''' Season one, episode twenty-one: Coalition of the Willing.
''' </summary>
Public Class frmS1E21
    Inherits frmquiz

    Private Sub frmS1E21_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Jericho Episode 21: Coalition of the Willing"
        NextForm = Function() frmS1E22
        Question(1, "The title phrase first named allies in", 1, "Iraq War", "Civil War", "World War I")
        Question(2, "Jericho needs help to fight", 2, "Denver", "New Bern", "Black Jack")
        Question(3, "New Bern is led by", 3, "Gray", "Jonah", "Constantino")
        Question(4, "Jonah Prowse leads a", 2, "Church", "Gang", "School")
        Question(5, "Jake's parents are Gail and", 1, "Johnston", "Gray", "Stanley")
        Question(6, "Skylar is the girlfriend of", 3, "Jimmy", "Eric", "Dale")
        Question(7, "Who audits Stanley", 2, "Gail", "Mimi", "Mary")
        Question(8, "Who is a Jericho deputy", 3, "Dale", "Gray", "Jimmy")
        Question(9, "Heather Lisinski teaches at", 2, "The Clinic", "The School", "The Bar")
        Question(10, "Eric and Jake are", 1, "Brothers", "Cousins", "Friends")
    End Sub

End Class
