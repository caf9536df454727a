Module ModuleForms
    ' The one open instance of each form, shared by the forms that open, show and close them.
    ' Each form sets its own reference back to Nothing when it closes.
    Public frm_SplashScreen As SplashScreen
    Public frm_Calculator As frmCalculator
    Public frm_Toolbox As frmToolbox
    Public frm_Browser As frmBrowser
    Public frm_TimeLog As frmTimelog
    Public frm_About As frmAbout
    Public frmReg As frmRegister
    Public frm_Purchase As frmPurchase
End Module
