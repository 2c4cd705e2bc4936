''' <summary>
''' Checks the login flow against the running site. FirstRun.Ensure runs before the tests that need
''' the administrator; afterwards FirstRun.LoginText and FirstRun.LandedAt hold the first login
''' page's text, which must offer CREAR USUARIO, and the address that login ended on, and the
''' kst.dat file must exist under the data folder. A wrong password must leave the browser on
''' /Default.aspx with the typed text gone, and protected pages must send it back there. The
''' remember-me cookie must not hold the password, must let a second Browser in by itself, and a
''' made-up cookie value must be refused.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub FirstRunCreatesAnAdministratorAndLandsOnTheHomeMenu()
        FirstRun.Ensure()
        Assert.Contains("CREAR USUARIO", FirstRun.LoginText)
        Assert.Equal("/Control/Default.aspx", FirstRun.LandedAt.AbsolutePath)
        Assert.True(File.Exists(Path.Combine(Browser.DataFolder, "C:\Users\Public\Documents\log\kst.dat")))
        Dim b = Browser.LoggedIn()
        Assert.Equal("/Control/Default.aspx", b.Url.AbsolutePath)
        Assert.Contains("Circuitos.aspx", b.Html)
    End Sub

    <Fact>
    Public Sub WrongPasswordStaysOnTheLoginPageWithTheBoxCleared()
        FirstRun.Ensure()
        Dim b As New Browser()
        b.Open("/Default.aspx")
        b.Post("TxtName", Browser.AdminName, "TxtPass", "mala", "CmdContinuar", "ENTRAR")
        Assert.Equal("/Default.aspx", b.Url.AbsolutePath)
        Assert.DoesNotContain("mala", b.Html)
        b.Open("/Control/Default.aspx")
        Assert.Equal("/Default.aspx", b.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub RememberedUserIsLetInByTheCookieAlone()
        FirstRun.Ensure()
        Dim b As New Browser()
        b.Open("/Default.aspx")
        b.Post("TxtName", Browser.AdminName, "TxtPass", Browser.AdminKey, "ChkRecordar", "on", "CmdContinuar", "ENTRAR")
        Dim cookie = b.Cookies.GetCookies(New Uri(Browser.Site))("userInfo")
        Assert.NotNull(cookie)
        Assert.DoesNotContain(Browser.AdminKey, cookie.Value)
        Dim other As New Browser()
        other.Cookies.Add(New Uri(Browser.Site), New Net.Cookie("userInfo", cookie.Value))
        other.Open("/Control/Default.aspx")
        Assert.Equal("/Control/Default.aspx", other.Url.AbsolutePath)
        Dim forged As New Browser()
        forged.Cookies.Add(New Uri(Browser.Site), New Net.Cookie("userInfo", "userName=x&key=y"))
        forged.Open("/Control/Default.aspx")
        Assert.Equal("/Default.aspx", forged.Url.AbsolutePath)
    End Sub

    <Fact>
    Public Sub InformacionShowsTitleAndTextWithDashesAsSpaces()
        Dim b = Browser.LoggedIn()
        b.Open("/Setting/Informacion.aspx?t1=Hola-mundo&t2=Sin-mas-usuarios")
        Assert.Contains("Hola mundo", b.Text())
        Assert.Contains("Sin mas usuarios", b.Text())
    End Sub
End Class
