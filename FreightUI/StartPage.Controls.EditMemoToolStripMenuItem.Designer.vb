Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Partial Class StartPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents EditMemoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents krPagePortProcesses As KryptonPage
    Friend WithEvents lblNewIDF As KryptonLabel
    Friend WithEvents KryptonGroupBox4 As KryptonGroupBox
    Friend WithEvents KryptonLabel21 As KryptonLabel
    Friend WithEvents KryptonLabel16 As KryptonLabel
    Friend WithEvents lblNewCompliance As KryptonLabel
    Friend WithEvents KryptonGroupBox3 As KryptonGroupBox
    Friend WithEvents KryptonLabel20 As KryptonLabel
    Friend WithEvents KryptonLabel14 As KryptonLabel
    Friend WithEvents lblNewBOEDuty As KryptonLabel
    Friend WithEvents KryptonGroupBox2 As KryptonGroupBox
    Friend WithEvents KryptonLabel19 As KryptonLabel
    Friend WithEvents KryptonLabel12 As KryptonLabel
    Friend WithEvents lblNewCCVR As KryptonLabel
    Friend WithEvents KryptonGroupBox1 As KryptonGroupBox
    Friend WithEvents KryptonLabel18 As KryptonLabel
    Friend WithEvents KryptonLabel11 As KryptonLabel
    Friend WithEvents KryptonGroupBox5 As KryptonGroupBox
    Friend WithEvents KryptonLabel22 As KryptonLabel
    Friend WithEvents KryptonLabel23 As KryptonLabel
    Friend WithEvents lblNewExam As KryptonLabel
    Friend WithEvents KryptonGroupBox6 As KryptonGroupBox
    Friend WithEvents KryptonLabel26 As KryptonLabel
    Friend WithEvents lblNewDelivery As KryptonLabel
    Friend WithEvents KryptonLabel25 As KryptonLabel
    Friend WithEvents lblNewMonthDeliveries As KryptonLabel
    Friend WithEvents KryptonLabel10 As KryptonLabel
    Friend WithEvents lnkRefreshPortProcess As KryptonLinkLabel
    Friend WithEvents krpageAnnouncements As KryptonPage
    Friend WithEvents txtHRreminderdetails As TextBox
End Class
