''' <summary>
''' Covers the primary screen with a grid of spammy forms once Start is clicked, hiding this form
''' first. Grid size and timer interval come from My.Settings, and each cell's size is the screen
''' size divided by the row and column counts. recolor is called on each form only after the whole
''' grid has been created, shown and positioned. The menu items open the settings dialog or exit the
''' application.
''' </summary>
Public Class Form1
    Dim newRand = New Random
    Dim numberOfRows
    Dim numberOfCols
    Dim numberWidth As Integer
    Dim numberHeight As Integer
    Dim currentPositionX As Integer
    Dim currentPositionY As Integer


    Private Sub btn_mainStart_Click(sender As Object, e As EventArgs) Handles btn_mainStart.Click
        btn_mainStart.Enabled = False
        Me.Visible = False
        numberOfRows = My.Settings.numberOfRows
        numberOfCols = My.Settings.numberOfCols
        ' The / operator yields a Double, which is rounded when stored. For example, a width of
        ' 1920 with 10 columns gives 192.
        numberWidth = Screen.PrimaryScreen.Bounds.Width / numberOfCols
        numberHeight = Screen.PrimaryScreen.Bounds.Height / numberOfRows
        Dim spammyCollection As New ArrayList()
        Dim numberOfY As Integer
        Dim numberOfX As Integer
        Dim currentSpammy As spammy
        Dim currentRecolorMe As spammy
        ' Both loops include their upper bound, so rows+1 by cols+1 forms are made. Subtracting
        ' one cell puts the first row and column off-screen: with 10 columns of 192, x runs from
        ' -192 to 1728.
        For numberOfY = 0 To numberOfRows
            For numberOfX = 0 To numberOfCols
                currentSpammy = New spammy()
                spammyCollection.Add(currentSpammy)
                currentSpammy.Show()
                currentSpammy.tmr_main.Interval = My.Settings.colorChangeInterval
                currentSpammy.reposition(numberWidth * numberOfX - numberWidth, numberHeight * numberOfY - numberHeight, numberWidth, numberHeight)
            Next
        Next
        Dim numberOfSpammy As Integer
        For numberOfSpammy = 0 To spammyCollection.Count - 1
            currentRecolorMe = spammyCollection(numberOfSpammy)
            currentRecolorMe.recolor()
        Next
    End Sub
    Function getRand()
        ' The upper bound of Next is exclusive, so values range from 0 to 254.
        Return newRand.Next(0, 255)
    End Function

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        settings.ShowDialog()
    End Sub

    Private Sub GANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GANGToolStripMenuItem.Click
        Application.Exit()
    End Sub
End Class
