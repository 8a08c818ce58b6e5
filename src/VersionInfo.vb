''' <summary>
''' Used to specify the full version number of the assembly (major.minor.revision.build) [Format: yyyy.m.cp]
''' </summary>
Friend Class VersionInfo

    ''' <summary>
    ''' Full version number of the assembly [Format: yyyy.m.cp]
    ''' </summary>
    Public Const AssemblyVersion As String = "30.0.17500.0000"

    ''' <summary>
    ''' Product version year
    ''' </summary>
    Public Const ProductVersionYear As String = "2026"

    ''' <summary>
    ''' Product version number major
    ''' </summary>
    Public Const ProductVersionNumberMajor As String = "30"

    ''' <summary>
    ''' Company copyright from crown jewel from 1996 to current version year
    ''' </summary>
    Public Const CopyRightFrom1996 As String = "Copyright © 1996–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 1997 to current version year
    ''' </summary>
    Public Const CopyRightFrom1997 As String = "Copyright © 1997–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 1998 to current version year
    ''' </summary>
    Public Const CopyRightFrom1998 As String = "Copyright © 1998–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 1999 to current version year
    ''' </summary>
    Public Const CopyRightFrom1999 As String = "Copyright © 1999–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2000 to current version year
    ''' </summary>
    Public Const CopyRightFrom2000 As String = "Copyright © 2000–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2001 to current version year
    ''' </summary>
    Public Const CopyRightFrom2001 As String = "Copyright © 2001–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2002 to current version year
    ''' </summary>
    Public Const CopyRightFrom2002 As String = "Copyright © 2002–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2003 to current version year
    ''' </summary>
    Public Const CopyRightFrom2003 As String = "Copyright © 2003–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2004 to current version year
    ''' </summary>
    Public Const CopyRightFrom2004 As String = "Copyright © 2004–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2005 to current version year
    ''' </summary>
    Public Const CopyRightFrom2005 As String = "Copyright © 2005–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2006 to current version year
    ''' </summary>
    Public Const CopyRightFrom2006 As String = "Copyright © 2006–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2007 to current version year
    ''' </summary>
    Public Const CopyRightFrom2007 As String = "Copyright © 2007–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2008 to current version year
    ''' </summary>
    Public Const CopyRightFrom2008 As String = "Copyright © 2008–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2009 to current version year
    ''' </summary>
    Public Const CopyRightFrom2009 As String = "Copyright © 2009–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2010 to current version year
    ''' </summary>
    Public Const CopyRightFrom2010 As String = "Copyright © 2010–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2011 to current version year
    ''' </summary>
    Public Const CopyRightFrom2011 As String = "Copyright © 2011–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2012 to current version year
    ''' </summary>
    Public Const CopyRightFrom2012 As String = "Copyright © 2012–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2013 to current version year
    ''' </summary>
    Public Const CopyRightFrom2013 As String = "Copyright © 2013–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2014 to current version year
    ''' </summary>
    Public Const CopyRightFrom2014 As String = "Copyright © 2014–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2015 to current version year
    ''' </summary>
    Public Const CopyRightFrom2015 As String = "Copyright © 2015–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2016 to current version year
    ''' </summary>
    Public Const CopyRightFrom2016 As String = "Copyright © 2016–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2017 to current version year
    ''' </summary>
    Public Const CopyRightFrom2017 As String = "Copyright © 2017–2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2018 to current version year
    ''' </summary>
    Public Const CopyRightFrom2018 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2019 to current version year
    ''' </summary>
    Public Const CopyRightFrom2019 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2020 to current version year
    ''' </summary>
    Public Const CopyRightFrom2020 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2021 to current version year
    ''' </summary>
    Public Const CopyRightFrom2021 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2022 to current version year
    ''' </summary>
    Public Const CopyRightFrom2022 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2023 to current version year
    ''' </summary>
    Public Const CopyRightFrom2023 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2024 to current version year
    ''' </summary>
    Public Const CopyRightFrom2024 As String = "Copyright © 2025 Autodesk, Inc."

    ''' <summary>
    ''' Company copyright from crown jewel from 2025 to current version year
    ''' </summary>
    Public Const CopyRightFrom2025 As String = "Copyright © 2025 Autodesk, Inc."

    Private Sub New()
    End Sub

End Class
