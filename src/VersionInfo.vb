Friend Class VersionInfo

    ''' <summary>
    ''' Four dot-separated fields stored as text; since Const values are copied into each use when
    ''' compiled, code using them must be rebuilt after any change here.
    ''' </summary>
    Public Const AssemblyVersion As String = "29.0.16200.0000"
    Public Const ProductVersionYear As String = "2025"
    ''' <summary>
    ''' Matches the first field of AssemblyVersion, but nothing in the code ties the two, so editing
    ''' one leaves the other unchanged.
    ''' </summary>
    Public Const ProductVersionNumberMajor As String = "29"

    ''' <summary>
    ''' One complete notice per starting year, where the name's suffix gives the first year shown; a
    ''' caller chooses the notice by constant name, so changing a closing year means editing each
    ''' string separately.
    ''' </summary>
    Public Const CopyRightFrom1996 As String = "Copyright © 1996–2024 Northwind Software, Inc."
    Public Const CopyRightFrom1997 As String = "Copyright © 1997–2024 Northwind Software, Inc."
    Public Const CopyRightFrom1998 As String = "Copyright © 1998–2024 Northwind Software, Inc."
    Public Const CopyRightFrom1999 As String = "Copyright © 1999–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2000 As String = "Copyright © 2000–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2001 As String = "Copyright © 2001–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2002 As String = "Copyright © 2002–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2003 As String = "Copyright © 2003–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2004 As String = "Copyright © 2004–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2005 As String = "Copyright © 2005–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2006 As String = "Copyright © 2006–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2007 As String = "Copyright © 2007–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2008 As String = "Copyright © 2008–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2009 As String = "Copyright © 2009–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2010 As String = "Copyright © 2010–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2011 As String = "Copyright © 2011–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2012 As String = "Copyright © 2012–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2013 As String = "Copyright © 2013–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2014 As String = "Copyright © 2014–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2015 As String = "Copyright © 2015–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2016 As String = "Copyright © 2016–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2017 As String = "Copyright © 2017–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2018 As String = "Copyright © 2018–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2019 As String = "Copyright © 2019–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2020 As String = "Copyright © 2020–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2021 As String = "Copyright © 2021–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2022 As String = "Copyright © 2022–2024 Northwind Software, Inc."
    Public Const CopyRightFrom2023 As String = "Copyright © 2024 Northwind Software, Inc."
    Public Const CopyRightFrom2024 As String = "Copyright © 2024 Northwind Software, Inc."

    ''' <summary>
    ''' Private and empty so the class cannot be created from outside; every member is a Const and
    ''' therefore already Shared.
    ''' </summary>
    Private Sub New()
    End Sub

End Class
