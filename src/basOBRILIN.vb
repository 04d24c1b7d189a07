''' <summary>
''' Holds the application's identity strings and builds vendor web addresses by appending APP_TAG to
''' fixed paths. ORDER_NOW opens the order page while IS_TRIAL_VERSION is True and the product page
''' otherwise.
''' </summary>
Module basOBRILIN

    Private imgBorder As Bitmap
    Public APP_NAME As String = "Bulk Random Name Generator"
    Public APP_TAG As String = "bulk-random-name-generator"
    Public APP_SHORT_DESC As String = "Generate random names in bulk, including many options."
    Public IS_TRIAL_VERSION As Boolean = True

    ''' <summary>
    ''' The sender and e parameters let this be attached directly as an event handler; both are
    ''' ignored.
    ''' </summary>
    Public Sub ORDER_NOW(ByVal sender As Object, ByVal e As System.EventArgs)
        OPEN_ORDERING_URL()
    End Sub

    Public Sub OPEN_ORDERING_URL()

        On Error Resume Next

        If IS_TRIAL_VERSION Then
            OpenURL(ORDER_URL())
        Else
            OpenURL(PRODUCT_URL())
        End If

    End Sub

    Public Function PRODUCT_URL() As String
        Return "https://vendor.example/products/" & APP_TAG
    End Function

    Public Function ORDER_URL() As String
        Return "https://vendor.example/order/" & APP_TAG
    End Function

    Public Function DISTRIBUTION_LICENSE_URL() As String
        Return "https://vendor.example/order-dist/" & APP_TAG
    End Function

End Module
