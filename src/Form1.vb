''' <summary>
''' Fills the form at load time with one auto-sized picture box per embedded bitmap, added to
''' FlowLayoutPanel1 in the order the array lists them.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The array holds 36 bitmaps, the same count both tests expect, so adding or removing a
        ' resource here without updating them fails a test.
        Dim pictures() As Bitmap = {My.Resources.foster10, My.Resources.foster102, My.Resources.foster1021, _
            My.Resources.foster11, My.Resources.foster112, My.Resources.foster1121, My.Resources.foster12, _
            My.Resources.foster121, My.Resources.foster122, My.Resources.foster1221, My.Resources.foster13, _
            My.Resources.foster132, My.Resources.foster1321, My.Resources.foster1322, My.Resources.foster4, _
            My.Resources.foster42, My.Resources.foster50imposte, My.Resources.foster5complet, My.Resources.foster6, _
            My.Resources.foster62, My.Resources.foster7, My.Resources.foster8, My.Resources.foster81, _
            My.Resources.foster9, My.Resources.foster9complet, My.Resources.foster9complet1, My.Resources.fosterpresto50, _
            My.Resources.fosterpresto50impost, My.Resources.fosterpresto50impost4, My.Resources.fostersimple_, _
            My.Resources.htyr, My.Resources.porte3, My.Resources.porte3complet3, My.Resources.portedouble1, _
            My.Resources.portedoublecomplet, My.Resources.type4}
        For Each picture As Bitmap In pictures
            ' AutoSize sizes each box to its image, so the panel flows boxes by actual picture
            ' size.
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
    End Sub

End Class
