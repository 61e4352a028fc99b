Imports System.Configuration
Imports System.IO
Imports System.Net
Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' The main window's settings for e-filing: sites, base URLs of the e-file web service,
    ''' coupons and prices, all from app.config.
    ''' </summary>
    Public Class MdiHostVm
        Inherits BaseVm

        Public ReadOnly DevQaSite As String = ConfigurationManager.AppSettings("DevQaSite")
        Public ReadOnly BaseUrl_QaDev As String = ConfigurationManager.AppSettings("BaseUrl_QaDev")
        Public ReadOnly BaseUrlQaProd As String = ConfigurationManager.AppSettings("BaseUrlQaProd")
        Public ReadOnly BaseUrlProd As String = ConfigurationManager.AppSettings("BaseUrlProd")
        Public ReadOnly CouponLL As String = ConfigurationManager.AppSettings("CouponLL")
        Public ReadOnly CouponLLXL As String = ConfigurationManager.AppSettings("CouponLLXL")
        Public ReadOnly CouponTR As String = ConfigurationManager.AppSettings("CouponTR")
        Public ReadOnly CouponACA As String = ConfigurationManager.AppSettings("CouponACA")
        Public ReadOnly EfilePrice As String = ConfigurationManager.AppSettings("EfilePrice")
        Public ReadOnly EfileAcaPrice As String = ConfigurationManager.AppSettings("EfileAcaPrice")

        ''' <summary>
        ''' The cached e-file account of this install.
        ''' </summary>
        Public ReadOnly Property EfileInfoPath As String
            Get
                Return EfileFolderPath & "efile.info"
            End Get
        End Property

        ''' <summary>
        ''' The QA e-file site for a test product key; empty for every other key, whose site is the
        ''' partner site of the key.
        ''' </summary>
        Public Function GetEFile1Site(productKey As String) As String
            Return If(productKey.EndsWith("TEST", StringComparison.OrdinalIgnoreCase), DevQaSite, String.Empty)
        End Function

        Public Function CheckXLversion() As Boolean
            Return Boolean.Parse(ConfigurationManager.AppSettings("XLVersion"))
        End Function

        ''' <summary>
        ''' Writes the preparer's e-file account to the e-file info file when the file is missing.
        ''' </summary>
        Public Function CheckEfileInfoExist() As Boolean
            If File.Exists(EfileInfoPath) Then Return True
            Dim connection As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
            Dim preparer As DataRow = DbUtils.ExecuteSqLiteDataset(connection, "SELECT UserId, PartnerWebsite FROM Preparer ORDER BY Id LIMIT 1;").Tables(0).Rows(0)
            File.WriteAllLines(EfileInfoPath, {preparer("UserId").ToString(), preparer("PartnerWebsite").ToString()})
            Return False
        End Function

        ''' <summary>
        ''' True when the e-file web service answers.
        ''' </summary>
        Public Function IsInternetConnected() As Boolean
            Try
                Dim request As WebRequest = WebRequest.Create(BaseUrlProd)
                request.Timeout = 5000
                request.GetResponse().Close()
                Return True
            Catch ex As WebException
                Return ex.Response IsNot Nothing
            End Try
        End Function

        Public Function InternetConnection() As String
            Return "The e-file site cannot be reached. Please check your internet connection and try again."
        End Function
    End Class
End Namespace
