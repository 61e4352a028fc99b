Imports System.Configuration
Imports System.IO

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' What every view model shares.
    ''' </summary>
    Public Class BaseVm
        ''' <summary>
        ''' The tax year of the forms this software files.
        ''' </summary>
        Public Shared ReadOnly SoftwareTaxYear As Integer = 2022

        Protected Shared ReadOnly Property Connection As String
            Get
                Return ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
            End Get
        End Property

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
