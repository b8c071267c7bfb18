Namespace My
    Partial Friend Module MyProject
        Partial Friend NotInheritable Class MyForms

            ''' <summary>The main window under the name other classes use: My.Forms.MainForm is My.Forms.frmMain.</summary>
            Public ReadOnly Property MainForm As Global.FenteNix.frmMain
                Get
                    Return frmMain
                End Get
            End Property

        End Class
    End Module
End Namespace
