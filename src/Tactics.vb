' Pages through the images in the Pics folder beside the executable, one at a time. Load fills
' ListBox2 with the .jpg, .png and .bmp paths, sorts them and selects the first. Every change of
' selection shows the chosen file in PictureBox1. Button1 steps back and Button2 steps forward;
' each enables the other and disables itself at its end of the list.
Imports System.IO
Public Class Tactics

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The change of index shows the new image, and disabling at 0 keeps the index from
        ' reaching -1.
        ListBox2.SelectedIndex -= 1
        Button2.Enabled = True
        If ListBox2.SelectedIndex = 0 Then
            Button1.Enabled = False
        End If

    End Sub

    Private Sub Tactics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Pics\", FileIO.SearchOption.SearchTopLevelOnly, "*.jpg")
            ListBox2.Items.Add(foundFile)
        Next

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Pics\", FileIO.SearchOption.SearchTopLevelOnly, "*.png")
            ListBox2.Items.Add(foundFile)
        Next

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Application.StartupPath & "\Pics\", FileIO.SearchOption.SearchTopLevelOnly, "*.bmp")
            ListBox2.Items.Add(foundFile)
        Next

        ' Sorting by full path mixes the three extensions; for example, a.png comes before b.jpg.
        ListBox2.Sorted = True

        If ListBox2.Items.Count > 0 Then
            ListBox2.SelectedIndex = 0
        End If
        Button1.Enabled = False
        If ListBox2.Items.Count <= 1 Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox2.SelectedIndex += 1
        Button1.Enabled = True
        If ListBox2.SelectedIndex = ListBox2.Items.Count - 1 Then
            Button2.Enabled = False
        End If

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim shownImage = PictureBox1.Image
        ' The old image is disposed only after the new one is assigned, so the box never holds a
        ' disposed image.
        PictureBox1.Image = Image.FromFile(ListBox2.Text)
        If shownImage IsNot Nothing Then shownImage.Dispose()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

End Class
