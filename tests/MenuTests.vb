Imports System.Linq
Imports System.Reflection

Public Class MenuTests
    <Fact>
    Public Sub StartOpensMenuWithVersionInTitle()
        Ui.Run(Sub()
                   ' The application object is built but not run, so its main form has to be
                   ' created by hand.
                   Dim app As New Global.LedTconFirmUp.My.MyApplication
                   Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
                   ' OnCreateMainForm is not public, hence NonPublic in flags. Invoking it sets
                   ' MainForm, which is then also read by reflection.
                   app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim main As Form = app.GetType().GetProperty("MainForm", flags).GetValue(app)
                   Assert.IsType(Of Global.LedTconFirmUp.frmMenu)(main)
                   main.Show()
                   ' Once shown, the title has to contain VERSION_STRING.
                   Assert.Contains(Global.LedTconFirmUp.VERSION_STRING, main.Text)
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PositionSavedOnClosingComesBack()
        Ui.Run(Sub()
                   Dim menu As New Global.LedTconFirmUp.frmMenu
                   menu.Show()
                   menu.Top = 123
                   menu.Left = 45
                   ' Closing saves the position, so a new menu must open at the same Top 123 and
                   ' Left 45.
                   menu.Close()
                   Dim again As New Global.LedTconFirmUp.frmMenu
                   again.Show()
                   Assert.Equal(123, again.Top)
                   Assert.Equal(45, again.Left)
                   again.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryToolButtonOpensItsWindow()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim menu As New Global.LedTconFirmUp.frmMenu
                   menu.Show()
                   ' The firmware-update button is left out here; its run is covered in
                   ' MemoryToolTests.
                   For Each button In menu.Controls.OfType(Of Button)().Where(Function(b) b IsNot menu.btnFirmUpdate)
                       Assert.Empty(Ui.Answering(Sub() button.PerformClick()))
                       ' The window is found by name: "frm" plus the button name after its first
                       ' three characters, so a button btnFlash must open frmFlash. Single fails
                       ' if no form or several forms match.
                       Dim window = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frm" & button.Name.Substring(3))
                       Assert.True(window.Visible)
                       window.Close()
                   Next
                   menu.Close()
               End Sub)
    End Sub
End Class
