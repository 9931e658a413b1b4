''' <summary>
''' On load, adds one auto-sized, bordered picture box per bitmap resource listed in the array to
''' the flow panel, in array order, leaving layout to the panel.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The test that runs the application expects exactly 21 non-null images, so adding or
        ' removing one here means changing that count.
        For Each picture As Bitmap In New Bitmap() {My.Resources.Axial_cut, My.Resources.Cavity_Axial, My.Resources.Cavity_Coronal, _
            My.Resources.CC_electrode, My.Resources.CC_hollow, My.Resources.Coronal_cut, _
            My.Resources.EVAS_Axial, My.Resources.EVAS_Coronal, My.Resources.EVAS_electrode, My.Resources.EVAS_hollow, _
            My.Resources.IP_I_Axial, My.Resources.IP_I_Coronal, My.Resources.IP_I_electrode, My.Resources.IP_I_hollow, _
            My.Resources.IP_II_Axial, My.Resources.IP_II_Coronal, My.Resources.IP_II_electrode, My.Resources.IP_II_hollow, _
            My.Resources.IP_III_Axial, My.Resources.IP_III_Coronal, My.Resources.IP_III_electrode}
            ' AutoSize makes each box take its bitmap's size.
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize, .BorderStyle = BorderStyle.FixedSingle})
        Next
    End Sub
End Class
