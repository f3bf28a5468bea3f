Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Parameter files: Open, Save, Save As, and choosing another part, through Form1's menus.
Public Class FileTests
    ''' <summary>
    ''' A fresh temp folder per test instance keeps one test's saved files out of another's file
    ''' counts.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ct1000-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' xUnit builds a new instance for each test, so the unit is started once by Gui.StartUnit and
    ''' reset to its starting records before every test.
    ''' </summary>
    Public Sub New()
        Gui.StartUnit()
        CT1000.Unit.Reset()
        Directory.CreateDirectory(folder)
    End Sub

    ''' <summary>
    ''' The first answer goes to the Open file dialog with OK, so it takes the name set here; any
    ''' answers passed after it close the message boxes that the open then raises, in turn.
    ''' </summary>
    Private Shared Sub Open(file As String, ParamArray answers() As DialogResult)
        My.Forms.Form1.CommonDialog1Open.FileName = file
        Gui.Answer(Sub() My.Forms.Form1.mnuOpen_Click(Nothing, EventArgs.Empty), {DialogResult.OK}.Concat(answers).ToArray())
    End Sub

    <Fact>
    Public Sub SaveAsProposesTheNameAndOpenGivesBackEveryField()
        Dim saved As String = Nothing
        Gui.Run(Sub()
                    SerialTests.PartUpload()
                    Dim f = My.Forms.Form1
                    Environment.CurrentDirectory = folder
                    f.CommonDialog1Save.InitialDirectory = folder
                    ' The proposed name joins part 01, serial 1234 and today as two-digit day,
                    ' month abbreviation and two-digit year; OK keeps it, and the status bar's
                    ' third panel then shows the saved path.
                    Gui.Answer(Sub() f.mnuSaveAs_Click(Nothing, EventArgs.Empty), DialogResult.OK)
                    saved = f.StatusBar1.Items(2).Text
                    Assert.Equal("CT1000_01_1234_" & Date.Now.ToString("dd") & Date.Now.ToString("MMMyy") & ".CT", Path.GetFileName(saved))
                    Assert.True(f.mnuSave.Enabled)
                    Assert.True(f.Toolbar1.Items(1).Enabled)
                    f.txtSerial.Text = "4321"
                    ' A cancelled Save As must write nothing, even after the serial changed, so
                    ' the folder still holds one file.
                    Gui.Answer(Sub() f.mnuSaveAs_Click(Nothing, EventArgs.Empty), DialogResult.Cancel)
                    Assert.Single(Directory.GetFiles(folder))
                End Sub)
        ' Run has closed the forms by now, so the path is rebuilt from the folder rather than read
        ' again from the status bar.
        saved = Path.Combine(folder, Path.GetFileName(saved))
        Assert.Equal(3, File.ReadAllLines(saved).Length)
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' Opening into a fresh Form1 shows that every field, the version and the
                    ' enabled buttons come from the file alone.
                    Open(saved)
                    Assert.Equal("1234", f.txtSerial.Text)
                    Assert.Equal("2.5", f.txtDrnVlvDelay.Text)
                    Assert.Equal(25, f.scrDrnVlvDelay.Value)
                    Assert.Equal("Dec 01,2026 08:30", f.txtTime.Text)
                    Assert.Equal("01", f.cmbParts.Text)
                    Assert.Equal("10", f.txtFillTime.Text)
                    Assert.Equal("2.5", f.txtCompPos.Text)
                    Assert.Equal("123456", f.txtCustCode.Text)
                    Assert.Equal("8", f.txtInitLimit.Text)
                    Assert.Equal("V7.3", CT1000Version)
                    Assert.True(f.cmdSDDnLoad.Enabled)
                    Assert.True(f.mnuSaveAs.Enabled)
                    f.txtSerial.Text = "4321"
                    ' Cancelling the Open dialog raises nothing past it and leaves the edited
                    ' serial as it was.
                    Assert.Equal({"Open"}, Gui.Answer(Sub() f.mnuOpen_Click(Nothing, EventArgs.Empty), DialogResult.Cancel))
                    Assert.Equal("4321", f.txtSerial.Text)
                End Sub)
    End Sub

    ' A file saved from the stand-in's first part.
    Private Function SavedFile() As String
        Dim file As String = Path.Combine(folder, "part.CT")
        Gui.Run(Sub()
                    SerialTests.PartUpload()
                    SaveFile(file)
                End Sub)
        Return file
    End Function

    <Fact>
    Public Sub SaveWritesToTheFileInTheStatusBarAndNothingWithoutOne()
        Dim file As String = SavedFile()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    ' Nothing has been opened or saved in this fresh form, so Save has no file to
                    ' write and the folder keeps only part.CT.
                    f.mnuSave_Click(Nothing, EventArgs.Empty)
                    Assert.Equal(1, Directory.GetFiles(folder).Length)
                    Open(file)
                    f.txtSerial.Text = "4321"
                    f.mnuSave_Click(Nothing, EventArgs.Empty)
                End Sub)
        ' Save wrote the changed serial into the opened file, whose first line starts with the
        ' serial in quotes.
        Assert.StartsWith("""4321"",", System.IO.File.ReadAllLines(file)(0))
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, "V7.3", "CT1000 V7.3 or later")>
    <InlineData(DialogResult.No, "V7.0", "CT1000 V7.2 or earlier")>
    Public Sub OldLayoutAsksToConvert(answer As DialogResult, version As String, shown As String)
        Dim file As String = SavedFile()
        ' Dropping the third line leaves the two-line layout that opening must treat as the old
        ' one.
        System.IO.File.WriteAllLines(file, System.IO.File.ReadAllLines(file).Take(2))
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    f.CommonDialog1Open.FileName = file
                    ' OpenFile is called directly, so the convert question is the only box; Yes
                    ' converts to V7.3 and No keeps V7.0, each with its own status text.
                    Dim asked = Gui.Answer(Sub() OpenFile(file), answer)
                    Assert.Contains("convert the data format", asked.Single())
                    Assert.Equal(version, CT1000Version)
                    Assert.Equal(shown, f.StatusBar1.Items(2).Text)
                    Assert.Equal("OFF", f.txtInitFlowChk.Text)
                    Assert.Equal("123456", f.txtCustCode.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub FileThatCannotBeReadIsReported()
        Gui.Run(Sub()
                    Dim f = My.Forms.Form1
                    f.Show()
                    f.CommonDialog1Open.FileName = Path.Combine(folder, "bad.CT")
                    File.WriteAllText(f.CommonDialog1Open.FileName, "x")
                    ' Two OKs: the first for the file dialog, the second for the error box that
                    ' the one-character file raises.
                    Dim shown = Gui.Answer(Sub() f.mnuOpen_Click(Nothing, EventArgs.Empty), DialogResult.OK, DialogResult.OK)
                    Assert.StartsWith("Error reading file", shown.Last())
                    Assert.Equal("File Error", f.StatusBar1.Items(1).Text)
                End Sub)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, "123456")>
    <InlineData(DialogResult.No, "")>
    Public Sub ChoosingAnotherPartAsksWhetherToKeepTheValues(answer As DialogResult, custCode As String)
        Gui.Run(Sub()
                    SerialTests.PartUpload()
                    Dim f = My.Forms.Form1
                    ' Changing the part after an upload asks once; Yes keeps the loaded customer
                    ' code and No clears it, and in both cases Save and its toolbar button turn
                    ' off.
                    Dim asked = Gui.Answer(Sub() f.cmbParts.SelectedIndex = 1, answer)
                    Assert.Equal({"Do you want to keep the current values of all parameters?"}, asked)
                    Assert.Equal(custCode, f.txtCustCode.Text)
                    Assert.False(f.mnuSave.Enabled)
                    Assert.False(f.Toolbar1.Items(1).Enabled)
                End Sub)
    End Sub
End Class
