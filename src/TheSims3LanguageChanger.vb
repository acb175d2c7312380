' Lets the user switch The Sims 3 game language through the registry. On load, the form reads the
' game's current locale and install directory from HKEY_LOCAL_MACHINE, and quits if either is
' missing. It then checks the radio button for the current locale and enables only the buttons
' whose language folder exists. Each radio button is tied to a language only by its Tag string, so
' Tags must match the codes in paises and in the flag handlers. Apply writes the checked button's
' Tag back as Locale and ends the program.
Imports Microsoft

Public Class TheSims3LanguageChanger

    ''' <summary>
    ''' Searches only the form's direct child controls, so a radio button inside a panel or group
    ''' box is never found. If several buttons share the Tag, each gets focus in turn and the last
    ''' one keeps it.
    ''' </summary>
    Public Sub flag_foco(ByVal valor)
        For Each c As Control In Me.Controls
            If TypeOf c Is RadioButton And c.Tag = valor Then
                c.Focus()
            End If
        Next
    End Sub

    ''' <summary>
    ''' DirectoryInfo.Exists gives False for a missing or invalid path instead of throwing.
    ''' </summary>
    Function existdir(ByVal diretorio As String)
        Dim pasta As New System.IO.DirectoryInfo(diretorio)
        Return pasta.Exists
    End Function

    ''' <summary>
    ''' Returns the Tag of the checked radio button, or an empty string when none is checked. If
    ''' more than one were checked, the last in Controls order would win.
    ''' </summary>
    Function getidioma()

        Dim idiom As String = ""

        For Each c As Control In Me.Controls
            If TypeOf c Is RadioButton Then
                If DirectCast(c, RadioButton).Checked Then
                    idiom = c.Tag.ToString
                End If
            End If
        Next
        Return idiom
    End Function

    ''' <summary>
    ''' Holds 17 language codes at indices 0 to 16. The index matches the number in each pctN flag
    ''' handler, e.g. pct13 and paises(13) are both "pt-BR".
    ''' </summary>
    Public paises(16) As String

    Private Sub TheSims3LanguageChanger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'le os valores no regedit
        Dim objRegKey As Win32.RegistryKey
        Dim objRegSubKey As Win32.RegistryKey
        objRegKey = Win32.Registry.LocalMachine
        objRegSubKey = objRegKey.OpenSubKey("SOFTWARE\Sims\The Sims 3")


        ' If the registry key is absent, objRegSubKey is Nothing, and GetValue raises error 91.
        ' Resume Next keeps going with the values left unset, so the test below relies on
        ' Err.Number.
        Err.Clear()
        On Error Resume Next
        Dim myLang As Object = objRegSubKey.GetValue("Locale")
        Dim gameLocation As Object = objRegSubKey.GetValue("Install Dir")
        ' Collapses doubled backslashes first. For example, "C:\\Games\\Sims 3" becomes
        ' "C:\Games\Sims 3\Game\Bin\bin".
        Dim gameFound As Boolean = existdir(Replace(gameLocation, "\\", "\") & "\Game\Bin\bin")
        On Error GoTo 0


        ' bloqueia a exucucao se nao achar a instalacao do sims 3
        If Err.Number = 91 Or myLang = "" Or gameLocation = "" Or gameFound = False Then
            MsgBox("The Sims 3 data not found.", MsgBoxStyle.Critical, "Error")
            End
        ElseIf Not Err.Number = 0 And Not Err.Number = 91 Then
            MsgBox("Unknown error.", MsgBoxStyle.Critical, "Error")
            End
        End If


        paises(0) = "cs-CZ"
        paises(1) = "el-GR"
        paises(2) = "ru-RU"
        paises(3) = "da-DK"
        paises(4) = "de-DE"
        paises(5) = "en-EN"
        paises(6) = "es-ES"
        paises(7) = "fr-FR"
        paises(8) = "it-IT"
        paises(9) = "hu-HU"
        paises(10) = "nl-NL"
        paises(11) = "no"
        paises(12) = "pl-PL"
        paises(13) = "pt-BR"
        paises(14) = "pt-PT"
        paises(15) = "fi-FI"
        paises(16) = "sv-SE"

        ' marca a opcao do idioma atual e ativa somente os radiobuttons de idiomas instalados
        For z As Integer = LBound(paises) To UBound(paises)
            For Each c As Control In Me.Controls
                If TypeOf c Is RadioButton And c.Tag = paises(z) Then
                    If c.Tag = myLang Then
                        c.Select()
                    End If
                    c.Enabled = existdir(Replace(gameLocation, "\\", "\") & "\Game\Bin\bin\" & paises(z))
                End If
            Next
        Next

    End Sub

    Private Sub btnAplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAplicar.Click
        ' atualiza o idioma no registro
        ' With no button checked there is no language to write, so nothing is written and the form
        ' stays open.
        Dim idioma As String = getidioma()
        If idioma = "" Then Exit Sub
        Dim objRegKey As Win32.RegistryKey
        Dim objRegSubKey As Win32.RegistryKey

        objRegKey = Win32.Registry.LocalMachine
        ' The second argument opens the key for writing. Reading on load used read-only access.
        objRegSubKey = objRegKey.OpenSubKey("SOFTWARE\Sims\The Sims 3", True)

        ' After the value is written, End closes the program without any confirmation.
        objRegSubKey.SetValue("Locale", idioma)
        End
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    ''' <summary>
    ''' Each flag picture passes the code at its own index in paises, so clicking a flag focuses the
    ''' matching radio button.
    ''' </summary>
    Private Sub pct0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct0.Click
        flag_foco("cs-CZ")
    End Sub

    Private Sub pct1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct1.Click
        flag_foco("el-GR")
    End Sub

    Private Sub pct2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct2.Click
        flag_foco("ru-RU")
    End Sub

    Private Sub pct3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct3.Click
        flag_foco("da-DK")
    End Sub

    Private Sub pct4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct4.Click
        flag_foco("de-DE")
    End Sub

    Private Sub pct5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct5.Click
        flag_foco("en-EN")
    End Sub

    Private Sub pct6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct6.Click
        flag_foco("es-ES")
    End Sub

    Private Sub pct7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct7.Click
        flag_foco("fr-FR")
    End Sub

    Private Sub pct8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct8.Click
        flag_foco("it-IT")
    End Sub

    Private Sub pct9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct9.Click
        flag_foco("hu-HU")
    End Sub

    Private Sub pct10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct10.Click
        flag_foco("nl-NL")
    End Sub

    Private Sub pct11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct11.Click
        flag_foco("no")
    End Sub

    Private Sub pct12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct12.Click
        flag_foco("pl-PL")
    End Sub

    Private Sub pct13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct13.Click
        flag_foco("pt-BR")
    End Sub

    Private Sub pct14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct14.Click
        flag_foco("pt-PT")
    End Sub

    Private Sub pct15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct15.Click
        flag_foco("fi-FI")
    End Sub

    Private Sub pct16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pct16.Click
        flag_foco("sv-SE")
    End Sub

    Private Sub rdb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb1.CheckedChanged

    End Sub


    Private Sub lnkAbout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAbout.LinkClicked
        ' Shows a fixed About message box.
        MsgBox("The Sims 3 Language Changer" & vbCr & "A freeware tool for The Sims 3" & vbCr & vbCr & "2009, Brazil" & vbCr & "Created by Jane Example", MsgBoxStyle.Information, "About")
    End Sub
End Class
