''' <summary>
''' Checks the user settings pages against a running site: changing the password, withdrawing the
''' circuit right, and the user licence cap. Login submits the home form in a fresh session, and the
''' landing path shows success (/Control/Default.aspx) or refusal (/Default.aspx). Rights are saved
''' by posting the Usuarios form, where a Nothing value leaves a box unticked. The tests work on the
''' shared admin account, so those that change it restore it in Finally and then check that the
''' restore took.
''' </summary>
Public Class UserTests
    Private Shared Function Login(name As String, key As String) As Browser
        Dim b As New Browser()
        b.Open("/Default.aspx")
        b.Post("TxtName", name, "TxtPass", key, "CmdContinuar", "ENTRAR")
        Return b
    End Function

    Private Shared Function IsChecked(b As Browser, id As String) As Boolean
        Return Regex.IsMatch(b.Input(id), "\schecked")
    End Function

    ' Saves the first user's rights in Usuarios with one box set (Nothing = unticked).
    Private Shared Sub SaveRight(b As Browser, id As String, value As String)
        b.Open("/Setting/Usuarios.aspx")
        ' CmdSave is an image button, so its click is sent as .x and .y coordinates, and the
        ' redirect to Setting/Default shows the save went through.
        b.Post(id, value, "CmdSave.x", "5", "CmdSave.y", "5")
        Assert.Equal("/Setting/Default.aspx", b.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub EditUserChangesThePasswordUsedToLogIn()
        Dim b = Browser.LoggedIn()
        Try
            b.Open("/Setting/Edit_User.aspx")
            Assert.Equal(Browser.AdminKey, Browser.Attr(b.Input("TxtPass"), "value"))
            b.Post("TxtPass", "nueva1", "CmdGuardar", "GUARDAR")
            Assert.Equal("/Control/Default.aspx", b.Url.AbsolutePath)
            Assert.Equal("/Control/Default.aspx", Login(Browser.AdminName, "nueva1").Url.AbsolutePath)
            ' The old key must now be refused, which lands back on the login page.
            Assert.Equal("/Default.aspx", Login(Browser.AdminName, Browser.AdminKey).Url.AbsolutePath)
        Finally
            b.Open("/Setting/Edit_User.aspx")
            b.Post("TxtPass", Browser.AdminKey, "CmdGuardar", "GUARDAR")
        End Try
        Assert.Equal("/Control/Default.aspx", Login(Browser.AdminName, Browser.AdminKey).Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub UserWithoutCircuitosRightClicksCircuitsInVain()
        Dim b = Browser.LoggedIn()
        Dim log = Browser.LogFile(Date.Now)
        Try
            b.Open("/Setting/Usuarios.aspx")
            b.Choose("DrpUsers", "0")
            Assert.Equal(Browser.AdminName, Browser.Attr(b.Input("TxtNombre"), "value"))
            Assert.Equal(Browser.AdminKey, Browser.Attr(b.Input("TxtKey"), "value"))
            b.Post("ChkCircuito", Nothing, "CmdSave.x", "5", "CmdSave.y", "5")
            Assert.Equal("/Setting/Default.aspx", b.Url.AbsolutePath)

            b.Open("/Control/Circuitos.aspx")
            Dim tile = b.Input("Circuito1$Cmd")
            Dim before = If(File.Exists(log), File.ReadAllText(log), "")
            b.ClickImage("Circuito1$Cmd")
            ' Without the right, the click changes neither the tile's markup nor the day's log.
            Assert.Equal(tile, b.Input("Circuito1$Cmd"))
            Assert.Equal(before, If(File.Exists(log), File.ReadAllText(log), ""))

            b.Open("/Setting/Usuarios.aspx")
            Assert.False(IsChecked(b, "ChkCircuito"))
            ' Only the circuit box changed, and ChkAdminUsers staying ticked shows that the save
            ' kept the other rights.
            Assert.True(IsChecked(b, "ChkAdminUsers"))
        Finally
            SaveRight(b, "ChkCircuito", "on")
        End Try
        b.Open("/Setting/Usuarios.aspx")
        Assert.True(IsChecked(b, "ChkCircuito"))
    End Sub

    <Fact>
    Public Sub NewUserBeyondTheLicenceCapShowsTheNoMoreUsersMessage()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Usuarios.aspx")
        Assert.Contains("NewUser.aspx", b.Input("CmdNew"))
        b.Open("/Setting/NewUser.aspx")
        Assert.Equal("/Setting/Informacion.aspx", b.Url.AbsolutePath)
        Assert.Contains("Su cuenta no permite mas usuarios.", b.Text())
        Assert.Contains("Para poder crear mas usuarios amplie su licencia.", b.Text())
    End Sub
End Class
