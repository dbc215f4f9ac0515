''' <summary>
''' Declares native entry points of the card-reader library and wraps the reader-list, ID-number,
''' data and photo reads in functions that give the native code a preallocated space-filled string
''' to write into, then trim or cut the result. Each card wrapper takes an integer card handle and
''' returns an empty string on any nonzero return code, while getReaderList hands the code back to
''' its caller.
''' </summary>
Module NIDCardModule

#Region "Logic"
    Public Declare Function OpenNIDLib Lib "RDNIDLib.dll" (ByVal DLXFN As String) As Integer
    Public Declare Function CloseNIDLib Lib "RDNIDlib.dll" () As Integer
    Public Declare Function getReaderListRD Lib "RDNIDlib.dll" (ByVal zReaders As String, ByVal size As Integer) As Integer
    Public Declare Function selectReaderRD Lib "RDNIDlib.dll" (ByVal zReaders As String) As Integer
    Public Declare Function deselectReaderRD Lib "RDNIDlib.dll" (ByVal obj As Integer) As Integer
    Public Declare Function isCardInsertRD Lib "RDNIDlib.dll" (ByVal obj As Integer) As Integer
    Public Declare Function disconnectCardRD Lib "RDNIDlib.dll" (ByVal obj As Integer) As Integer
    Public Declare Function getNIDNumberRD Lib "RDNIDlib.dll" (ByVal obj As Integer, ByVal strID As String) As Integer
    Public Declare Function getNIDDataRD Lib "RDNIDlib.dll" (ByVal obj As Integer, ByVal strID As String, ByVal sizeData As Integer) As Integer
    Public Declare Function getNIDPhotoRD Lib "RDNIDlib.dll" (ByVal obj As Integer, ByVal strData As String, ByRef sizeData As Integer) As Integer
    Public Declare Function getSoftwareInfoRD Lib "RDNIDlib.dll" (ByVal version As String) As Integer
    Public Declare Function getDLXInfoRD Lib "RDNIDlib.dll" (ByVal DLXInfo As String) As Integer
    Public Declare Function getNIDTextRD Lib "RDNIDlib.dll" (ByVal obj As Integer, ByVal strID As String, ByVal sizeData As Integer) As Integer

    Function getReaderList(ByRef rdList As String) As Integer
        Dim rdListTemp As String
        Dim sizeData As Integer
        Dim rCode As Integer

        ' 2048 spaces give the native call room to write, and the same length is passed as the
        ' buffer size, so the two must change together.
        rdListTemp = Space(2048)
        sizeData = Len(rdListTemp)
        rCode = getReaderListRD(rdListTemp, sizeData)
        ' Trim strips the unused padding, so a call that writes nothing yields an empty list.
        rdList = Trim(rdListTemp)
        getReaderList = rCode
    End Function

    Function getNIDNumber(ByVal mCard As Integer) As String
        Dim rCode As Integer
        Dim ktp As String

        ' No size is passed with this buffer, so its 30 characters must hold the longest number
        ' the library writes.
        ktp = Space(30)
        rCode = getNIDNumberRD(mCard, ktp)
        If rCode <> 0 Then
            getNIDNumber = ""
        Else
            ktp = Trim(ktp)
            getNIDNumber = ktp
        End If
    End Function

    Function getNIDData(ByVal mCard As Integer) As String
        Dim ktp As String
        Dim rCode As Integer
        Dim sizeData As Integer

        ktp = Space(1024)
        sizeData = Len(ktp)
        rCode = getNIDDataRD(mCard, ktp, sizeData)
        If rCode <> 0 Then
            getNIDData = ""
        Else
            ' Trim removes the buffer padding along with any leading or trailing spaces in the
            ' data itself.
            getNIDData = Trim(ktp)
        End If
    End Function

    Function getNIDPhoto(ByVal mCard As Integer) As String
        Dim ktp As String
        Dim rCode As Integer
        Dim sizeData As Integer

        ' sizeData goes in as the 5120 capacity and comes back ByRef; Left keeps only that many
        ' characters, so 3000 returned keeps the first 3000, without Trim.
        sizeData = 5120
        ktp = Space(sizeData)
        rCode = getNIDPhotoRD(mCard, ktp, sizeData)
        If rCode <> 0 Then
            getNIDPhoto = ""
        Else
            getNIDPhoto = Left(ktp, sizeData)
        End If
    End Function
#End Region
End Module
