<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 部分标准件
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiTabControl1 As Sunny.UI.UITabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents 圆柱内六角螺纹 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton2 As Sunny.UI.UIButton
    Friend WithEvents 圆柱内六角长度 As Sunny.UI.UIComboBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox3 As Sunny.UI.UIComboBox
    Friend WithEvents UiComboBox4 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton3 As Sunny.UI.UIButton
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox5 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton4 As Sunny.UI.UIButton
    Friend WithEvents UiComboBox6 As Sunny.UI.UIComboBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents UiLabel10 As Sunny.UI.UILabel
    Friend WithEvents UiLabel9 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox8 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton5 As Sunny.UI.UIButton
    Friend WithEvents UiComboBox7 As Sunny.UI.UIComboBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents UiLabel12 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox10 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton6 As Sunny.UI.UIButton
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents UiLabel11 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox9 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton7 As Sunny.UI.UIButton
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents UiLabel13 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox11 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton8 As Sunny.UI.UIButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox2 As Sunny.UI.UIComboBox
    Friend WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton1 As Sunny.UI.UIButton
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents UiLabel14 As Sunny.UI.UILabel
    Friend WithEvents UiLabel15 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox12 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton9 As Sunny.UI.UIButton
    Friend WithEvents UiComboBox13 As Sunny.UI.UIComboBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents UiLabel16 As Sunny.UI.UILabel
    Friend WithEvents UiLabel17 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox14 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton10 As Sunny.UI.UIButton
    Friend WithEvents UiComboBox15 As Sunny.UI.UIComboBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents UiLabel18 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox16 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton11 As Sunny.UI.UIButton
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents UiLabel19 As Sunny.UI.UILabel
    Friend WithEvents UiComboBox17 As Sunny.UI.UIComboBox
    Friend WithEvents UiButton12 As Sunny.UI.UIButton
End Class
