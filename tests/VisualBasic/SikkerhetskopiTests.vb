Imports System.IO
Imports System.IO.Compression
Imports AlraVio.Tests
Imports Xunit

Public Class SikkerhetskopiTests

    ''' <summary>The backup program beside the settings file, which names a main data file with three more data files beside it.</summary>
    Private Shared Function NyInstallasjon(ByRef data As String) As Installasjon
        Dim inst As New Installasjon()
        File.Copy(Path.Combine(Installasjon.Bin, "Sikkerhetskopi.exe.config"), inst.Sti("Sikkerhetskopi.exe.config"))
        data = inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql")
        Dim instillinger = inst.NyDatabase("AlraVio Terapeut_Instillinger.mdb", "Instillinger.sql")
        Installasjon.Sql(instillinger, "INSERT INTO tbl_DataBaseFil VALUES ('" & data & "');")
        For Each fil In {"log.mde", "brev.mdb", "kasse.mdb"}
            File.WriteAllText(inst.Sti("Data/" & fil), fil)
        Next
        Return inst
    End Function

    ''' <summary>Waits until the main window is up and the splash screen gone.</summary>
    Private Shared Sub VentPaaVindu()
        Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$")
        Threading.Thread.Sleep(3000)
    End Sub

    ''' <summary>Clicks a button of the program and answers the message that follows with the button named.</summary>
    Private Shared Sub Trykk(knapp As String, melding As String, svar As String)
        Skjerm.Klikk(Skjerm.FinnVindu("^" & knapp & "$"), 5, 5)
        Skjerm.FinnVindu("^" & melding & "$")
        Skjerm.Klikk(Skjerm.FinnVindu("^" & svar & "$"), 5, 5)
    End Sub

    ''' <summary>An archive in the restore folder (Backup in the program's folder, with no Backup.ini) holding the files named.</summary>
    Private Shared Sub LagArkiv(inst As Installasjon, ParamArray filer As String())
        Directory.CreateDirectory(inst.Sti("Backup"))
        Using arkiv = ZipFile.Open(inst.Sti("Backup/atback.sik"), ZipArchiveMode.Create)
            For Each fil In filer
                Using skriver As New StreamWriter(arkiv.CreateEntry(fil).Open())
                    skriver.Write("innhold fra arkivet: " & fil)
                End Using
            Next
        End Using
    End Sub

    ''' <summary>A restore that stops with the message given (after its own OK) leaves the data files as they were.</summary>
    Private Shared Sub GjenopprettingFeiler(inst As Installasjon, melding As String)
        Using p = inst.Start("Sikkerhetskopi.exe", "/gjenopprett")
            VentPaaVindu()
            Trykk("&Gjenopprett data", "Gjenopprette\?", "Yes")
            Skjerm.FinnVindu(melding)
            Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            Skjerm.FinnVindu("^Ikke gjenopprettet$")
        End Using
        For Each fil In {"brev.mdb", "log.mde"}
            Assert.Equal(fil, File.ReadAllText(inst.Sti("Data/" & fil)))
        Next
        Assert.Empty(Directory.GetFiles(inst.Sti("Data"), "*.bak"))
    End Sub

    <Fact>
    Public Sub BackupsGoIntoADateAndThenATimeFolderAndTheLastIsRestored()
        Dim data = ""
        Using inst = NyInstallasjon(data)
            Dim dag = inst.Sti("Backup/" & DateTime.Now.ToString("ddMMyyyy"))
            Using p = inst.Start("Sikkerhetskopi.exe")
                VentPaaVindu()
                Trykk("&Lag sikkerhetskopi", "Ferdig", "OK")
                Assert.True(File.Exists(Path.Combine(dag, "atback.sik")))
                Using arkiv = ZipFile.OpenRead(Path.Combine(dag, "atback.sik"))
                    Assert.Equal({"EldaLix_Data3.mdb", "brev.mdb", "kasse.mdb", "log.mde"}, arkiv.Entries.Select(Function(e) e.FullName).OrderBy(Function(n) n, StringComparer.Ordinal))
                End Using
                ' The second backup of the day goes into a folder named by the time.
                Trykk("&Lag sikkerhetskopi", "Ferdig", "OK")
                Assert.Single(Directory.GetDirectories(dag), Function(d) File.Exists(Path.Combine(d, "atback.sik")))
                ' "Vis sikkerhetskopi" shows the folder of the backup just made.
                Dim ut = p.StandardOutput.ReadToEndAsync()
                Skjerm.Klikk(Skjerm.FinnVindu("^Vis sikkerhetskopi$"), 5, 5)
                Threading.Thread.Sleep(1000)
                Skjerm.Lukk(Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$"))
                Assert.Contains("explorer.exe: " & Directory.GetDirectories(dag).Single() & vbLf, ut.Result)
            End Using

            File.WriteAllText(inst.Sti("Data/log.mde"), "endret")
            Using p = inst.Start("Sikkerhetskopi.exe")
                VentPaaVindu()
                ' "Avansert", the program's own drive: its history, newest first; "velg" on the first row takes that backup.
                Dim vindu = Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$")
                Skjerm.Klikk(vindu, 63, 13)
                Threading.Thread.Sleep(1000)
                Skjerm.Klikk(vindu, 27, 123)
                Threading.Thread.Sleep(1000)
                Skjerm.Klikk(vindu, 720, 269)
                Trykk("&Gjenopprett data", "Gjenopprette\?", "Yes")
                Skjerm.FinnVindu("^Ferdig$")
                Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            End Using
            Assert.Equal("log.mde", File.ReadAllText(inst.Sti("Data/log.mde")))
            Assert.Empty(Directory.GetFiles(inst.Sti("Data"), "*.bak"))
            Dim ns As XNamespace = "http://tempuri.org/InstillingerDS.xsd"
            Dim historikk = XDocument.Load(inst.Sti("Sikkerhetskopi.xml")).Root.Elements(ns + "PinneHistorikk")
            Assert.Equal({"Sikkerhetskopiert", "Sikkerhetskopiert", "Gjenopprettet"}, historikk.Select(Function(r) r.Element(ns + "Handling").Value))
            Assert.Equal(Directory.GetDirectories(dag).Single(), historikk.Last().Element(ns + "Lokasjon").Value.Replace("\", "/"))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutNewFoldersASecondBackupOfTheDayAsksToOverwrite()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("Sikkerhetskopi.exe")
            Dim dag = inst.Sti("Backup/" & DateTime.Now.ToString("ddMMyyyy"))
            VentPaaVindu()
            Skjerm.Klikk(Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$"), 169, 13)
            Skjerm.FinnVindu("^Instillinger$")
            Skjerm.Klikk(Skjerm.FinnVindu("^Ved sikkerhetskopiering og det eksisterer"), 5, 5)
            Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            Threading.Thread.Sleep(1000)
            Trykk("&Lag sikkerhetskopi", "Ferdig", "OK")
            Trykk("&Lag sikkerhetskopi", "Erstatte sikkerhetskopi\?", "Yes")
            Skjerm.FinnVindu("^Ferdig$")
            Assert.True(File.Exists(Path.Combine(dag, "atback.sik")))
            Assert.Empty(Directory.GetDirectories(dag))
        End Using
    End Sub

    <Fact>
    Public Sub AnArchiveWithAnUnexpectedFileIsRefusedAndTheDataStays()
        Dim data = ""
        Using inst = NyInstallasjon(data)
            LagArkiv(inst, "log.mde", "ukjent.exe")
            GjenopprettingFeiler(inst, "^Avbrytes$")
        End Using
    End Sub

    <Fact>
    Public Sub AFailedExtractionPutsTheOldFilesBack()
        Dim data = ""
        Using inst = NyInstallasjon(data)
            LagArkiv(inst, "brev.mdb", "log.mde")
            ' The second file's packed bytes are spoilt just after its name in the entry's header, so it can't be extracted.
            Dim bytes = File.ReadAllBytes(inst.Sti("Backup/atback.sik"))
            Dim start = Text.Encoding.ASCII.GetString(bytes).IndexOf("log.mde") + 7
            For i = start + 2 To start + 6
                bytes(i) = bytes(i) Xor CByte(&HFF)
            Next
            File.WriteAllBytes(inst.Sti("Backup/atback.sik"), bytes)
            ' DotNetZip's own message comes first.
            GjenopprettingFeiler(inst, "^Sikkerhetskopi$")
        End Using
    End Sub

    <Fact>
    Public Sub TheSettingsAreSavedAndTheModeAndAboutBoxOpen()
        Dim data = ""
        Using inst = NyInstallasjon(data), p = inst.Start("Sikkerhetskopi.exe")
            VentPaaVindu()
            Dim vindu = Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$")
            ' The toolbar: "Avansert", "Instillinger", "Om".
            Skjerm.Klikk(vindu, 169, 13)
            Dim instillinger = Skjerm.FinnVindu("^Instillinger$")
            Skjerm.Klikk(instillinger, 134, 54, 498)
            Skjerm.Skriv("Tirsdag")
            Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            Threading.Thread.Sleep(1000)
            Skjerm.Klikk(vindu, 239, 13)
            Skjerm.Klikk(Skjerm.FinnVindu("^Om "), 5, 5)
            Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
            Skjerm.Klikk(vindu, 63, 13)
            Threading.Thread.Sleep(1000)
            Dim brukerInstillinger = File.ReadAllText(Directory.GetFiles(Path.Combine(inst.Rot, "home"), "user.config", SearchOption.AllDirectories).Single())
            Assert.Contains("<value>Tirsdag</value>", brukerInstillinger)
            Assert.Matches("ErAvansertModus""[^<]*>\s*<value>True", brukerInstillinger)
        End Using
    End Sub

    ''' <summary>
    ''' A stick: a folder mounted so that Mono reports it as a drive (this needs root, as CI runs), named in
    ''' ALRAVIO_MINNEPINNER, with backup settings for this machine and a history row of another set. Beside the program, a
    ''' history row of a backup in the restore folder.
    ''' </summary>
    <Fact>
    Public Sub AStickIsOfferedFirstAndABackupFromTheDriveListGoesOntoItAndForrigeInstillingGoesBackToTheLocalHistory()
        Dim data = ""
        Using inst = NyInstallasjon(data)
            LagArkiv(inst, "log.mde")
            Dim historikk = "<PinneHistorikk><Dato>2026-01-0{0}T10:00:00</Dato><Beskrivelse>{1}</Beskrivelse><Handling>Sikkerhetskopiert</Handling><Lokasjon>{2}</Lokasjon></PinneHistorikk>"
            File.WriteAllText(inst.Sti("Sikkerhetskopi.xml"), "<InstillingerDS xmlns=""http://tempuri.org/InstillingerDS.xsd"">" &
                              String.Format(historikk, 5, "Sor Filial", inst.Sti("Backup")) & "</InstillingerDS>")
            Dim pinne = Path.Combine(inst.Rot, "pinne")
            Directory.CreateDirectory(pinne)
            inst.Verktoy("mount", "-t tmpfs /dev/alravio-pinne " & pinne)
            Environment.SetEnvironmentVariable("ALRAVIO_MINNEPINNER", pinne)
            Try
                Directory.CreateDirectory(Path.Combine(pinne, "AlraVio"))
                File.WriteAllText(Path.Combine(pinne, "AlraVio", "Sikkerhetskopi.xml"), "<InstillingerDS xmlns=""http://tempuri.org/InstillingerDS.xsd""><PinneInstillinger><Maskinnavn>" &
                                  Environment.MachineName & "</Maskinnavn><Beskrivelse>Mandag</Beskrivelse><Backuplokasjon>AlraVio Backup</Backuplokasjon><Datobane>true</Datobane></PinneInstillinger>" & String.Format(historikk, 6, "Nord", "/AlraVio/Nord") & "</InstillingerDS>")
                Using p = inst.Start("Sikkerhetskopi.exe")
                    Skjerm.FinnVindu("^Sikkerhetskopiering og gjenopprettings historikk for denne stasjonen$")
                    ' The stick's backup folder, joined with a backslash.
                    Skjerm.FinnVindu("^" & Text.RegularExpressions.Regex.Escape(pinne) & ".AlraVio Backup$")
                    Skjerm.Klikk(Skjerm.FinnVindu("^Avbryt$"), 5, 5)
                    VentPaaVindu()
                    ' "Avansert" shows the drives: "Forrige instilling", "/" and the stick, third.
                    Dim vindu = Skjerm.FinnVindu("^Sikkerhetskopiering og Gjenoppretting av data i AlraVio$")
                    Skjerm.Klikk(vindu, 63, 13)
                    Threading.Thread.Sleep(1000)
                    Skjerm.Klikk(vindu, 27, 180)
                    Threading.Thread.Sleep(1000)
                    Trykk("&Lag sikkerhetskopi", "Ferdig", "OK")
                    Threading.Thread.Sleep(1000)
                    ' "Forrige instilling": the history beside the program; "velg" on its first row and restore.
                    Skjerm.Klikk(vindu, 27, 66)
                    Threading.Thread.Sleep(1000)
                    Skjerm.Klikk(vindu, 720, 269)
                    Trykk("&Gjenopprett data", "Gjenopprette\?", "Yes")
                    Skjerm.FinnVindu("^Ferdig$")
                    Skjerm.Klikk(Skjerm.FinnVindu("^OK$"), 5, 5)
                    Threading.Thread.Sleep(1000)
                End Using
                Assert.True(File.Exists(Path.Combine(pinne, "AlraVio", "Backup", DateTime.Now.ToString("ddMMyyyy"), "atback.sik")))
                Dim pinneHistorikk = File.ReadAllText(Path.Combine(pinne, "AlraVio", "Sikkerhetskopi.xml"))
                Assert.Contains("<Handling>Sikkerhetskopiert</Handling>", pinneHistorikk)
                Assert.DoesNotContain("Gjenopprettet", pinneHistorikk)
                Assert.Equal("innhold fra arkivet: log.mde", File.ReadAllText(inst.Sti("Data/log.mde")))
                Assert.Contains("<Handling>Gjenopprettet</Handling>", File.ReadAllText(inst.Sti("Sikkerhetskopi.xml")))
            Finally
                Environment.SetEnvironmentVariable("ALRAVIO_MINNEPINNER", Nothing)
                inst.Verktoy("umount", pinne)
            End Try
        End Using
    End Sub

End Class
