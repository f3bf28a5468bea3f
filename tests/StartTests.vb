Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that application startup picks the shared Form1 instance as its main form, and that
''' showing it yields the expected title, picture, four image list entries and a disabled second
''' tab.
''' </summary>
Public Class StartTests
    Private Class Start
        Inherits My.MyApplication
        ''' <summary>
        ''' Calls the protected startup hook without running the application, then returns the
        ''' MainForm it set.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramStartShowsForm1WithItsResources()
        Gui.Run(Sub()
                    Dim main As Form = New Start().CreateMainForm()
                    Assert.Same(My.Forms.Form1, main)
                    main.Show()
                    ' Lets pending window messages run so load-time setup finishes before the
                    ' checks below.
                    Application.DoEvents()
                    Assert.Equal("CT1000 Parameter Upload/Download V3.1.0", main.Text)
                    Assert.NotNull(My.Forms.Form1.Image1.Image)
                    Assert.Equal(4, My.Forms.Form1.ImageList1.Images.Count)
                    Assert.False(My.Forms.Form1.SSTab1.TabPages(1).Enabled)
                End Sub)
    End Sub
End Class
