''' <summary>The Setup tab's edits, the layout file chooser, customization and About.</summary>
<TestFixture>
Public Class SetupTests

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    <Test>
    Public Sub AboutShowsTheSplashAsADialogThatItsXButtonHides()
        Dim f = ShowMain(WriteFiles("", "<control><Obj_Name>Btn_About</Obj_Name><User_Desc>About</User_Desc><Visible>True</Visible></control>"))
        f.TabControl1.SelectTab(f.Tab_Setup)
        Dim splash As Global.GarvoNex.SplashScreen = Global.GarvoNex.My.MyProject.Forms.SplashScreen
        Dim seen As String = Nothing
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    seen = If(splash.Modal AndAlso splash.Visible, splash.StartupMessage.Text, "")
                                    splash.Btn_Close.PerformClick()
                                End Sub
        closer.Start()
        f.Btn_About.PerformClick()
        Assert.AreEqual("Support at:  http://forum.vendor.example/", seen)
        Assert.IsFalse(splash.Visible)
    End Sub

End Class
