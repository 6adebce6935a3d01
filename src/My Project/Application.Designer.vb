Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.太平洋の嵐３エディターver004.MainForm
        End Sub

        ''' <summary>
        ''' Under Mono the GDI text path draws nothing for the weather grid's labels (MS UI Gothic 12pt, Fixed3D);
        ''' GDI+ text draws them.
        ''' </summary>
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(True)
            Return MyBase.OnInitialize(commandLineArgs)
        End Function
    End Class
End Namespace
