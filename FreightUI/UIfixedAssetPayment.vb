' Declares the public class UIfixedAssetPayment, whose body here adds no members or behavior.
Imports System.Windows.Forms

Public Class UIfixedAssetPayment

End Class
