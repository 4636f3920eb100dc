' Stand-in for the licensing library LogicNP.CryptoLicensing, which can't be had here. It holds
' only the members that Create-A-Card calls. It never finds a full licence: every licence it loads
' is an evaluation, and no key, setting or date changes that.
Imports System.Windows.Forms

Namespace LogicNP.CryptoLicensing

    Public Enum LicenseStorageMode
        None = 0
        ToFile = 1
        ToRegistry = 2
    End Enum

    Public Class CryptoLicense

        Public Property StorageMode As LicenseStorageMode = LicenseStorageMode.ToRegistry
        Public Property RegistryStoragePath As String = "Software\CryptoLicensing"

        ''' <summary>Looks for a stored licence; none is ever found.</summary>
        Public Function Load() As Boolean
            Return False
        End Function

        Public Function IsEvaluationLicense() As Boolean
            Return True
        End Function

        ''' <summary>Asks the user whether to go on evaluating, and returns their answer.</summary>
        Public Function ShowEvaluationInfoDialog(ByVal productName As String, ByVal purchaseUrl As String) As Boolean
            Return MessageBox.Show(productName & " is running as an evaluation." & Environment.NewLine &
                                   "To buy it, visit " & purchaseUrl & Environment.NewLine & Environment.NewLine &
                                   "Continue evaluating?", productName, MessageBoxButtons.YesNo) = DialogResult.Yes
        End Function
    End Class
End Namespace
