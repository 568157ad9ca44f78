' Checks the program's forms, built by hand rather than by a designer, through their default
' instances and the shared Module1 state. A theory creates each form by reflection and looks up
' every control its code uses; facts check grid and combo sizes, the DoubleBuffered extension and
' Form6's menu buttons. The menu tests first call Ringar, which loads Form7 and shows Form6. They
' then read the Module1.aktivtformular flags, which record the open panel.
Imports System.Reflection
Imports Xunit
Imports Jallaren

''' <summary>
''' Forms that were here without a working designer (LoginForm1, Form3, Form6, Form17, Form40, Form42,
''' Form69), ExtensionMethods.DoubleBuffered and Form6's menu buttons.
''' </summary>
Public Class DesignerGapsTests

    ' Every control the form's code uses is created and placed on the form (or in one of its containers).
    <Theory>
    <InlineData("LoginForm1", "UsernameTextBox OK Cancel Label3 PictureBox8")>
    <InlineData("Form3", "DataGridView1 ListBox2 Button1 Button2 TextBox1 TextBox3 Label1 PictureBox1 PictureBox5")>
    <InlineData("Form6", "Panel1 Button1 Button2 Button9 Button13 Button14 Button17 Button27 Button34 Button37 Button40")>
    <InlineData("Form17", "DataGridView1 DataGridView2 Label6 PictureBox1")>
    <InlineData("Form40", "Panel1 Panel2 Panel9 Panel10 Label1 Label7 Label11 DomainUpDown1")>
    <InlineData("Form42", "TabControl1 TabPage1 Panel1 DataGridView1 TextBox1 Label5 Label6 Button2")>
    <InlineData("Form69", "TabPage2 DataGridView1 DataGridView2 HScrollBar1 ComboBox1 ComboBox42 rad_mall_13_2 U_RAD_13 Button404 Label292")>
    Public Sub FormCreatesAndPlacesItsControls(form As String, names As String)
        ' The form type is found by prefixing "Jallaren." in Form1's assembly. Using disposes each
        ' fresh instance after its checks.
        Using f As Form = CType(Activator.CreateInstance(GetType(Form1).Assembly.GetType("Jallaren." & form)), Form)
            For Each n In names.Split(" "c)
                ' Find with True also searches nested containers, and requiring exactly one match
                ' also catches a name placed twice. The message names the form and control that
                ' failed.
                Assert.True(f.Controls.Find(n, True).Length = 1, form & "." & n)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GridsHaveTheColumnsTheirCodeAddresses()
        Using f42 As New Form42(), f3 As New Form3(), f69 As New Form69()
            Assert.Equal(16, f42.DataGridView1.Columns.Count)
            Assert.Equal(8, f3.DataGridView1.Columns.Count)
            Assert.Equal(7, f69.ComboBox4.Items.Count)
            Assert.Contains("  12", f69.ComboBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub DoubleBufferedSetsTheProtectedProperty()
        Dim p As New Panel()
        ' DoubleBuffered is protected on Control, so it can only be read back through reflection
        ' with NonPublic.
        Dim pi = GetType(Control).GetProperty("DoubleBuffered", BindingFlags.Instance Or BindingFlags.NonPublic)
        ExtensionMethods.DoubleBuffered(p, True)
        Assert.True(CBool(pi.GetValue(p, Nothing)))
        ' Turning it off again shows the extension writes the value it is given rather than only
        ' switching it on.
        ExtensionMethods.DoubleBuffered(p, False)
        Assert.False(CBool(pi.GetValue(p, Nothing)))
    End Sub

    <Fact>
    Public Sub Form6ButtonOpensItsPanelAndHidesTheOpenOne()
        Dim f6 = Ringar()
        f6.Button4.PerformClick()
        ' Button4 opens the panel flagged 11, so Button3 must then close it.
        Assert.True(Module1.aktivtformular(11))

        f6.Button3.PerformClick()

        Dim f10 = Jallaren.My.MyProject.Forms.Form10
        Assert.True(f10.Visible)
        Assert.Equal(New Point(140, 347), f10.Location)
        Assert.True(Module1.aktivtformular(10))
        Assert.False(Module1.aktivtformular(11))
        Assert.False(Jallaren.My.MyProject.Forms.Form11.Visible)
    End Sub

    <Fact>
    Public Sub Form6Button13OpensThePointDifferencePanelOnTableA()
        Dim f6 = Ringar()
        ' Flag 10 is raised by hand so the test can see Button13 clear it.
        Module1.aktivtformular(10) = True
        Module1.antal_poangdiff_aktiv_tabell_grundram = 3

        f6.Button13.PerformClick()

        Dim f35 = Jallaren.My.MyProject.Forms.Form35
        Assert.True(f35.Visible)
        Assert.True(Module1.aktivtformular(35))
        Assert.False(Module1.aktivtformular(10))
        ' Button13 brings the count down from 3 to 1.
        Assert.Equal(1, CInt(Module1.antal_poangdiff_aktiv_tabell_grundram))
        Assert.Equal("Tabell A", f35.Label35.Text)
    End Sub

    ' The menu handlers start by moving Form7's current cell, so Form7 gets its rows as at start-up.
    Private Shared Function Ringar() As Form6
        ' spelobjekt is set before Laddaform7 runs, so Form7 is loaded with that value.
        Module1.spelobjekt = 13
        Jallaren.My.MyProject.Forms.Form3.Laddaform7()
        Dim f6 = Jallaren.My.MyProject.Forms.Form6
        f6.Show()
        Return f6
    End Function

End Class
