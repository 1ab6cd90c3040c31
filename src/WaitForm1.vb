''' <summary>
''' The program's wait form, shown by the main window's SplashScreenManager.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm

End Class
