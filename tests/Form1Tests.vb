<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows a real Form1 in a fresh working folder, as the program runs it, and clicks its
''' buttons. A timer closes the modal message boxes so that PerformClick returns.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Every test edits or writes from this copy, read from the test output folder so that it does
    ''' not depend on the working folder.
    ''' </summary>
    Private ReadOnly Shipped As String() = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "config.ini"))
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The field initializer runs before New changes the working directory, so this holds the
    ''' folder that Dispose must restore.
    ''' </summary>
    Private ReadOnly Previous As String = Directory.GetCurrentDirectory()
    Private ReadOnly Forms As New List(Of Form1)
    Private WithEvents Closer As New Timer With {.Interval = 100}

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' The working directory is shared by the whole process, which is why the assembly
        ' attribute turns off parallel test runs. Form1 then finds config.ini and the other files
        ' in this empty folder.
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Forms.ForEach(Sub(f) f.Dispose())
        ' The previous directory is restored before the recursive delete, so the process is not
        ' left in a removed folder.
        Directory.SetCurrentDirectory(Previous)
        Directory.Delete(Folder, True)
    End Sub

    ' Writes config.ini when lines are given, then shows a new Form1, which runs Form1_Load.
    Private Function Open(Optional lines As String() = Nothing) As Form1
        ' With no lines, Load reads whatever config.ini the folder already holds, such as one
        ' written by an earlier save in the same test.
        If lines IsNot Nothing Then File.WriteAllLines("config.ini", lines)
        Dim form As New Form1()
        Forms.Add(form)
        ' Show raises Load, so Form1_Load runs inside this call.
        form.Show()
        Return form
    End Function

    Private Function Edited(index As Integer, value As String) As String()
        ' Clone leaves Shipped untouched for later edits. Indexes are zero-based, so index 0 is
        ' act_type, 4 is atk_priority2, 30 is as_type and 49 is round_direc.
        Dim lines = CType(Shipped.Clone(), String())
        lines(index) = value
        Return lines
    End Function

    Private Shared Function Find(Of T As Control)(form As Form1, name As String) As T
        ' Find searches nested containers such as tab pages. Single fails the test if a name
        ' matches no control or more than one.
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Sub Click(form As Form1, button As String)
        ' The timer must be running before the click, because PerformClick does not return until
        ' the modal box is closed.
        Closer.Start()
        Try
            Find(Of Button)(form, button).PerformClick()
        Finally
            ' Finally stops the timer even when the handler throws, as Button1 does in the empty
            ' folder.
            Closer.Stop()
        End Try
    End Sub

    Private Sub CloseMessageBoxes() Handles Closer.Tick
        ' ToList takes a snapshot, because closing a form changes OpenForms during the loop. Form1
        ' instances are skipped so that the forms under test stay open.
        For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is Form1).ToList()
            other.Close()
        Next
    End Sub

    ' Runs the program's entry point, as mono does; a timer notes the main window and closes it.
    <Fact>
    Public Sub StartShowsTheWindowWithItsTabsBannerAndIcon()
        File.WriteAllLines("config.ini", Shipped)
        Dim tabs = 0, banner As Drawing.Size, icon As Drawing.Icon = Nothing
        Using watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       Dim form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
                                       If form Is Nothing Then Return
                                       watch.Stop()
                                       tabs = Find(Of TabControl)(form, "TabControl1").TabCount
                                       banner = Find(Of PictureBox)(form, "PictureBox1").Image.Size
                                       icon = form.Icon
                                       form.Close()
                                   End Sub
            watch.Start()
            ' Invoke blocks until the main window closes. The tick handler above closes it once it
            ' is visible, and that ends the run.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.Equal(8, tabs)
        Assert.Equal(New Drawing.Size(468, 110), banner)
        Assert.NotNull(icon)
    End Sub

    <Fact>
    Public Sub LoadFillsEachKindOfControlFromConfigIni()
        ' Index 0 set to 1 checks check_act_type, index 4 set to 1 selects radio_dist_owner, and
        ' index 30 set to 1 shows 実値.
        Dim lines = Edited(0, "1")
        lines(2) = "7"
        lines(4) = "1"
        lines(30) = "1"
        Dim form = Open(lines)
        Assert.True(Find(Of CheckBox)(form, "check_act_type").Checked)
        Assert.Equal("7", Find(Of TextBox)(form, "wait_range").Text)
        Assert.True(Find(Of RadioButton)(form, "radio_dist_owner").Checked)
        Assert.Equal("実値", Find(Of ComboBox)(form, "combo_as_type").Text)
    End Sub

    <Fact>
    Public Sub SaveWritesConfigIniSettingLuaAndNewDat()
        Click(Open(Shipped), "Button3")
        Assert.Equal(Shipped, File.ReadAllLines("config.ini"))
        Dim lua = File.ReadAllLines("setting.lua")
        Assert.Equal(63, lua.Length)
        ' Every Lua value must be an integer, so the shipped text fields must all be numeric.
        Assert.All(lua, Sub(line) Assert.Matches("^[A-Z_0-9]+ = -?\d+$", line))
        Assert.Contains("WAIT_RANGE = " & Shipped(2), lua)
        Assert.Equal({"NEW"}, File.ReadAllLines("new.dat"))
    End Sub

    <Theory>
    <InlineData("radio_lvhigh")>
    <InlineData("radio_lvlow")>
    Public Sub SavedLevelPriorityComesBackSelected(radio As String)
        Dim form = Open(Shipped)
        Find(Of RadioButton)(form, radio).Checked = True
        Click(form, "Button3")
        ' Open() with no lines reloads the config.ini that Button3 has just written.
        Assert.True(Find(Of RadioButton)(Open(), radio).Checked)
    End Sub

    <Fact>
    Public Sub Button2EmptiesFriendIni()
        File.WriteAllLines("friend.ini", {"friend1", "friend2"})
        Click(Open(Shipped), "Button2")
        Assert.Equal(Environment.NewLine, File.ReadAllText("friend.ini"))
    End Sub

    <Fact>
    Public Sub Button1StartsTheChatProgramFromTheWorkingFolder()
        Dim form = Open(Shipped)
        ' The first click fails because the folder is empty. After the copy, the same click must
        ' succeed.
        Assert.Throws(Of FileNotFoundException)(Sub() Click(form, "Button1"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "homuntalk.exe"), "homuntalk.exe")
        Click(form, "Button1")
    End Sub

    <Fact>
    Public Sub EmptyConfigIniLoadsTheZeroState()
        File.WriteAllText("config.ini", "")
        Dim form = Open()
        For Each name In {"radio_atk_priority1_owner", "radio_dist_hom", "radio_round_type_0"}
            Assert.True(Find(Of RadioButton)(form, name).Checked, name)
        Next
        Assert.Equal("％", Find(Of ComboBox)(form, "combo_as_type").Text)
        Assert.Equal("％", Find(Of ComboBox)(form, "combo_app_type").Text)
        Assert.Equal("", Find(Of ComboBox)(form, "combo_round_direc").Text)
        Assert.False(Find(Of RadioButton)(form, "radio_sideatk_lv1").Checked)
        Assert.False(Find(Of CheckBox)(form, "check_act_type").Checked)
    End Sub

    <Fact>
    Public Sub NonNumericFlagLineFailsTheLoad()
        Dim failure As Exception = Nothing
        ' The handler is removed in Finally because Application.ThreadException is shared and
        ' would otherwise record failures from later tests.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler Application.ThreadException, record
        Try
            Open(Edited(0, "yes"))
        Finally
            RemoveHandler Application.ThreadException, record
        End Try
        Assert.IsType(Of InvalidCastException)(failure)
    End Sub

    <Fact>
    Public Sub EmptyDirectionComboSavesMinusOne()
        File.WriteAllText("config.ini", "")
        Click(Open(), "Button3")
        ' Index 49 holds round_direc.
        Assert.Equal("-1", File.ReadAllLines("config.ini")(49))
    End Sub
End Class
