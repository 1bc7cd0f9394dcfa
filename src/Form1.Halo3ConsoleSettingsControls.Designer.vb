Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private value As Integer
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents CheckBox58 As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents CheckBox62 As CheckBox
    Friend WithEvents CheckBox63 As CheckBox
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents GroupBox18 As GroupBox
    Friend WithEvents CheckBox66 As CheckBox
    Friend WithEvents CheckBox67 As CheckBox
    Friend WithEvents CheckBox68 As CheckBox
    Friend WithEvents CheckBox69 As CheckBox
    Friend WithEvents CheckBox71 As CheckBox
    Friend WithEvents CheckBox72 As CheckBox
    Friend WithEvents CheckBox73 As CheckBox
    Friend WithEvents CheckBox74 As CheckBox
    Friend WithEvents CheckBox75 As CheckBox
    Friend WithEvents CheckBox76 As CheckBox
    Friend WithEvents CheckBox77 As CheckBox
    Friend WithEvents GroupBox19 As GroupBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents CheckBox78 As CheckBox
    Friend WithEvents CheckBox81 As CheckBox
    Friend WithEvents CheckBox83 As CheckBox
    Friend WithEvents CheckBox85 As CheckBox
    Friend WithEvents CheckBox86 As CheckBox
    Friend WithEvents CheckBox87 As CheckBox
    Friend WithEvents halo3hudcolor As ColorDialog
    Friend WithEvents CheckBox95 As CheckBox
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents CheckBox94 As CheckBox
    Friend WithEvents CheckBox51 As CheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents GroupBox24 As GroupBox
    Friend WithEvents CheckBox98 As CheckBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
End Class
