Imports System.Reflection
Imports Xunit

''' <summary>
''' Both start buttons are checked on one application instance; the second click needs the start
''' window shown again, because the first click hides it.
''' </summary>
Public Class AvvioTests

    <Fact>
    Public Sub IlProgrammaApreFormAvvioEIPulsantiApronoLeDueVerifiche()
        Dim app As New PeltaTro.My.MyApplication
        Dim tipo = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' Calling OnCreateMainForm through reflection builds the main form as startup would, but
        ' runs no message loop; MainForm is read from WindowsFormsApplicationBase, the type that
        ' declares it.
        app.GetType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim avvio = Assert.IsType(Of FormAvvio)(tipo.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
        avvio.Show()

        avvio.BT_AntiSfond.PerformClick()
        Dim solaio = PeltaTro.My.MyProject.Forms.Form1
        Assert.True(solaio.Visible)
        Assert.False(avvio.Visible)
        Assert.Equal({"RETE VETRO 40x40", "RETE BASALTO 25x25"}, solaio.ReteCB.Items.Cast(Of String))
        Assert.Equal({"SISTEMA A SECCO", "OLY GROUT WALL M15"}, solaio.MaltaCB.Items.Cast(Of String))

        avvio.Show()
        avvio.BT_AntiRib.PerformClick()
        Assert.True(PeltaTro.My.MyProject.Forms.FRM_AntiespulsionTAMP.Visible)
        Assert.False(avvio.Visible)
    End Sub
End Class
