Imports System.IO
Imports System.Text
Imports AlraVio.Tests
Imports Xunit

Public Class GalleTiaTests

    Private Const Data As String = "
INSERT INTO tbl_Terapeuter (ID, Navn) VALUES (1, 'Ola Terapeut');
INSERT INTO tbl_Pasienter (ID, Navn, Adresse, PostnrID, Fødselsdato, Mobil, GUIDnr) VALUES (1, 'Ødegård, Kari', 'Storgata 1', '0155', '1980-03-15 00:00:00', '99999999', 'gggg-1');
INSERT INTO tbl_Pasienter (ID, Navn, GUIDnr) VALUES (2, 'Hansen, Ola', 'gggg-2');
INSERT INTO tbl_ExorPrograms (PasientID, ExorID, ProgramName, RegDate) VALUES (2, '7', 'Nakke', '2024-01-01');"

    ''' <summary>A folder with the data, post and system files, a working folder and the Exor stand-in on the PATH.</summary>
    Private Shared Function NyInstallasjon() As Installasjon
        Dim inst As New Installasjon()
        Installasjon.Sql(inst.NyDatabase("Data/EldaLix_Data3.mdb", "EldaLix_Data3.sql"), Data)
        Installasjon.Sql(inst.NyDatabase("Postkontor.mde", "Postkontor.sql"), "INSERT INTO tbl_Poststeder VALUES ('0155', 'Oslo');")
        File.WriteAllText(inst.Sti("grp.bak"), "")
        Directory.CreateDirectory(inst.Sti("Exor"))
        Directory.CreateDirectory(inst.Sti("work dir"))
        File.Copy(Path.Combine(Installasjon.Bin, "Exor.exe"), inst.Sti("Exor/Exor.exe"))
        inst.Verktoy("chmod", "+x """ & inst.Sti("Exor/Exor.exe") & """")
        inst.Programsti = inst.Sti("Exor")
        Return inst
    End Function

    Private Shared Function Exor(inst As Installasjon, ParamArray kall As String()) As String()
        Return {"Set w = CreateObject(""SolsaRel.GalleTia.WrapperIF"")",
                "w.SetDataFile = """ & inst.Sti("Data/EldaLix_Data3.mdb") & """",
                "w.SetSystemFile = """ & inst.Sti("grp.bak") & """",
                "w.SetPostPlaceFile = """ & inst.Sti("Postkontor.mde") & """",
                "w.SetExorFile = """ & inst.Sti("Exor/Exor.exe") & """",
                "w.SetWorkingDirectory = """ & inst.Sti("work dir") & """",
                "w.SetAlraVioDirectory = """ & inst.Mappe & """",
                "w.SetUserID = 1",
                "w.SetCustomerNumber = 1",
                "w.SetMotherHWND = hWndAccessApp"}.Concat(kall).ToArray()
    End Function

    Private Shared Function Programmer(inst As Installasjon) As String
        Return Installasjon.Sql(inst.Sti("Data/EldaLix_Data3.mdb"), "SELECT PasientID, ExorID, ProgramName FROM tbl_ExorPrograms ORDER BY PasientID, ExorID;")
    End Function

    ''' <summary>Clicks "Treningsprogrammer..." and writes the programs in the Exor stand-in that it starts.</summary>
    Private Shared Sub LagProgrammer(kunder As String, programmer As String)
        Skjerm.Klikk(kunder, 501, 16, 652)
        Dim exor = Skjerm.FinnVindu("^Exor - ")
        Skjerm.Klikk(exor, 200, 100)
        Skjerm.Tast("ctrl+a")
        For Each linje In programmer.Split("|"c)
            Skjerm.Skriv(linje)
            Skjerm.Tast("Return")
        Next
        Skjerm.Klikk(exor, 370, 237)
    End Sub

    Private Shared Sub Vent(vilkaar As Func(Of Boolean))
        For i = 1 To 150
            If vilkaar() Then Exit Sub
            Threading.Thread.Sleep(100)
        Next
    End Sub

    <Fact>
    Public Sub ProgramsMadeInExorAreAddedUpdatedAndDeletedForThePatient()
        Using inst = NyInstallasjon()
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Exor(inst, "w.PrepareExorLokal", "Wait w.UserFinished 120"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Dim kunder = Skjerm.FinnVindu("Treningsprogrammer registrert i Exor")
                LagProgrammer(kunder, "101;Rygg|102;Skulder")
                Vent(Function() Programmer(inst).Contains("102"))
                Assert.Equal("1|101|Rygg" & vbLf & "1|102|Skulder" & vbLf & "2|7|Nakke", Programmer(inst))

                LagProgrammer(kunder, "101;Rygg og nakke")
                Vent(Function() Not Programmer(inst).Contains("102"))
                Assert.Equal("1|101|Rygg og nakke" & vbLf & "2|7|Nakke", Programmer(inst))

                Skjerm.Klikk(kunder, 611, 16, 652)
                Dim ut = p.StandardOutput.ReadToEnd()
                Assert.Contains("Exor: treningsprogrammer for Ødegård, Kari (gggg-1) fra Ola Terapeut", ut)
                Assert.Contains("w.UserFinished()", ut)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub InputXmlHoldsThePatientInWindows1252()
        Using inst = NyInstallasjon()
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Exor(inst, "w.PrepareExorLive"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Skjerm.Klikk(Skjerm.FinnVindu("^Exor - "), 370, 237)
                Assert.True(p.WaitForExit(30000))
            End Using
            Dim input = File.ReadAllBytes(inst.Sti("work dir/input.xml"))
            Dim tekst = Encoding.GetEncoding("Windows-1252").GetString(input)
            Assert.StartsWith("<?xml version=""1.0"" encoding=""Windows-1252""?>", tekst)
            Assert.Contains(CByte(&HD8), input)
            For Each felt In {"<source>AlraVio Terapeut</source>", "<source_user>Ola Terapeut</source_user>", "<source_customerno>gggg-1</source_customerno>",
                              "<firstname>Ødegård, Kari</firstname>", "<address>Storgata 1</address>", "<postalcode>0155</postalcode>", "<place>Oslo</place>",
                              "<mobile>99999999</mobile>", "<instructor>Ola Terapeut</instructor>"}
                Assert.Contains(felt, tekst)
            Next
            Assert.Equal("", Programmer(inst).Replace("2|7|Nakke", ""))
        End Using
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub TheConfigurationShowsTheFoundExorProgramsAndKeepsTheChoice(medExorLive As Boolean)
        Using inst = NyInstallasjon()
            Dim appPaths = Path.Combine(inst.Rot, "maskin", "LocalMachine", "software", "microsoft", "windows", "currentversion", "app paths")
            Directory.CreateDirectory(Path.Combine(appPaths, "exor.exe"))
            File.WriteAllText(Path.Combine(appPaths, "exor.exe", "values.xml"), "<values>" & vbLf & "<value name=""""" & vbLf & "type=""string"">" & inst.Sti("Exor/Exor.exe") & "</value>" & vbLf & "</values>")
            If medExorLive Then
                Directory.CreateDirectory(Path.Combine(appPaths, "exorlive.client.webwrapper.exe"))
                File.WriteAllText(Path.Combine(appPaths, "exorlive.client.webwrapper.exe", "values.xml"), "<values>" & vbLf & "<value name=""Path""" & vbLf & "type=""string"">C:\ExorLive</value>" & vbLf & "</values>")
            End If
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Exor(inst, "Print w.OpenConfig", "Print w.GetBrukLokal", "Print w.GetBrukLive", "Print w.GetExorLokalPath", "Print w.GetExorLivePath"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Skjerm.FinnVindu("^Exor$")
                ' The text for no Exor found lies over the found programs' boxes: with one or both found it stays hidden.
                Assert.Equal("", Skjerm.Xdotool("search --onlyvisible --name ""^Exor er ikke funnet""").Trim())
                Skjerm.Tast("Return")
                Dim ut = p.StandardOutput.ReadToEnd()
                Assert.Contains(vbLf & "True" & vbLf & "True" & vbLf & "False" & vbLf & inst.Sti("Exor/Exor.exe") & vbLf & If(medExorLive, "C:\ExorLive\ExorLive.Client.WebWrapper.exe" & vbLf, ""), ut)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AnExorProgramThatIsGoneGivesTheCodesMessage()
        Using inst = NyInstallasjon()
            File.WriteAllLines(inst.Sti("EldaLix.mde"), Exor(inst, "w.PrepareExorLokal", "Wait w.UserFinished 60"))
            Using p = inst.Start("MSACCESS.exe", inst.Sti("EldaLix.mde"))
                Dim kunder = Skjerm.FinnVindu("Treningsprogrammer registrert i Exor")
                File.Delete(inst.Sti("Exor/Exor.exe"))
                Skjerm.Klikk(kunder, 501, 16, 652)
                Skjerm.FinnVindu("^SolsaRel$")
                Skjerm.Tast("Return")
                Skjerm.Klikk(kunder, 611, 16, 652)
                Assert.True(p.WaitForExit(30000))
                Assert.False(File.Exists(inst.Sti("work dir/output.xml")))
            End Using
        End Using
    End Sub
End Class
