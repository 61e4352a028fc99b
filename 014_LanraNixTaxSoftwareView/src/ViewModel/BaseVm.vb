Imports System.IO

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' What every view model shares.
    ''' </summary>
    Public Class BaseVm
        ''' <summary>
        ''' The e-file folder (efile.log, the e-file info file) inside the program's data folder;
        ''' it ends with a separator.
        ''' </summary>
        Public Shared ReadOnly Property EfileFolderPath As String
            Get
                Dim folder As String = Path.Combine(AppDomain.CurrentDomain.GetData("DataDirectory").ToString(), "Efile") & Path.DirectorySeparatorChar
                Directory.CreateDirectory(folder)
                Return folder
            End Get
        End Property
    End Class
End Namespace
