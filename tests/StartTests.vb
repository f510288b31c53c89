''' <summary>
''' Checks how the main form starts from the settings, layout and controllers files that Harness
''' writes. Each test reaches the form through ShowMain, which hands back the same default My.Forms
''' instance. TearDown drops that instance through CloseMain, so every test starts from a fresh
''' form. The cases cover a good start, a settings file that is missing or broken, and a controllers
''' file.
''' </summary>
<TestFixture>
Public Class StartTests

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    <Test>
    Public Sub ShownFormLoadsSettingsAndLaysOutItsControls()
        ' Device_Name is a designer control placed from its row. Extra_Button is not, so the
        ' assertions expect it built as a Button on Tab_Control. Its text should lack the & that
        ' &amp; decodes to, and Loc_X 5, Loc_Y 6 should give Top 5, Left 6.
        Dim rows As String =
            "<control><Obj_Name>Device_Name</Obj_Name><User_Desc>Kettle</User_Desc><Loc_X>120</Loc_X><Loc_Y>210</Loc_Y><Size_W>300</Size_W><Size_H>40</Size_H></control>" &
            "<control><Obj_Name>Extra_Button</Obj_Name><FENRATRA_Desc>&amp;Extra</FENRATRA_Desc><Loc_X>5</Loc_X><Loc_Y>6</Loc_Y></control>"
        Dim f = ShowMain(WriteFiles("127.0.0.9:1", rows))

        Assert.IsTrue(f.Visible)
        Assert.AreEqual("127.0.0.9:1", f.TextBox_IP_Address.Text)
        Assert.AreEqual(300, f.NumUpDn_Poll_Interval.Value)
        ' celcius is False in WriteFiles, hence the Fahrenheit format.
        Assert.AreEqual("{0:0.0} F", f.TempFormat)
        Assert.AreEqual("Kettle", f.Device_Name.Text)
        Assert.AreEqual(New Rectangle(210, 120, 300, 40), f.Device_Name.Bounds)
        Dim extra As Control = f.FindControlByName("Extra_Button")
        Assert.IsTrue(TypeOf extra Is Button AndAlso extra.Parent Is f.Tab_Control)
        Assert.AreEqual("Extra", extra.Text)
        Assert.AreEqual(New Point(6, 5), extra.Location)
    End Sub

    <TestCase(""), TestCase("<settings><setting>")>
    Public Sub MissingOrMalformedSettingsFileClosesTheFormWithoutLoadingALayout(content As String)
        WriteFiles("")
        Dim settings As String = Path.Combine(Folder, "other.xml")
        If content <> "" Then File.WriteAllText(settings, content)
        Dim thrown As Exception = Nothing
        ' The empty case writes no file and the other case writes a truncated one. Any exception
        ' that reaches Application.ThreadException is recorded, and Pump waits up to 5 seconds for
        ' the form to hide or dispose.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(s, e) thrown = e.Exception
        AddHandler Application.ThreadException, record
        Dim f = ShowMain(settings)
        Pump(Function() f.IsDisposed OrElse Not f.Visible, 5)
        RemoveHandler Application.ThreadException, record

        Assert.IsNull(thrown)
        Assert.AreEqual(1, Dialogs.Count)
        Assert.IsFalse(f.Visible)
        Assert.AreEqual(0, f.ds_layout.Tables.Count)
    End Sub

    <Test>
    Public Sub ControllersFileFillsTheGridAndReadControllerValue()
        Dim settings As String = WriteFiles("")
        Dim controllers As String = Path.Combine(Folder, "units.xml")
        File.WriteAllText(controllers, "<controllers><controller><unit>1</unit><name>Kettle</name></controller><controller><unit>2</unit><name>Tun</name></controller></controllers>")
        ' sControllers is set on the default instance that ShowMain then shows.
        Global.GarvoNex.My.MyProject.Forms.GarvoNex.sControllers = controllers
        Dim f = ShowMain(settings)

        Assert.AreEqual("Tun", f.ReadControllerValue("2", "name"))
        Assert.AreEqual(2, f.DataGridView_Controllers.Rows.Count)
        Assert.AreEqual("Kettle", f.DataGridView_Controllers.Rows(0).Cells("UnitName").Value)
    End Sub

End Class
