''' <summary>
''' On startup, Main makes sure the base folder and its four Radio subfolders under K8055_Starter
''' exist, creating whichever are missing. VSP_Check is a shared integer that any code in the
''' project can read or set.
''' </summary>
Module Module1

    Public VSP_Check As Integer

    Public Sub Main()

        Dim m_DXPath As String = "c:\dx4w903\"
        Dim m_DXPath_Radio1 As String = "c:\dx4w903\K8055_Starter\Radio1"
        Dim m_DXPath_Radio2 As String = "c:\dx4w903\K8055_Starter\Radio2"
        Dim m_DXPath_Radio3 As String = "c:\dx4w903\K8055_Starter\Radio3"
        Dim m_DXPath_Radio4 As String = "c:\dx4w903\K8055_Starter\Radio4"


        ' CreateDirectory also builds any missing parent folders, so the first Radio folder
        ' created also brings K8055_Starter into being.
        If System.IO.Directory.Exists(m_DXPath) = False Then
            System.IO.Directory.CreateDirectory(m_DXPath)

        End If

        If System.IO.Directory.Exists(m_DXPath_Radio1) = False Then
            System.IO.Directory.CreateDirectory(m_DXPath_Radio1)
        End If
        If System.IO.Directory.Exists(m_DXPath_Radio2) = False Then
            System.IO.Directory.CreateDirectory(m_DXPath_Radio2)
        End If
        If System.IO.Directory.Exists(m_DXPath_Radio3) = False Then
            System.IO.Directory.CreateDirectory(m_DXPath_Radio3)
        End If
        If System.IO.Directory.Exists(m_DXPath_Radio4) = False Then
            System.IO.Directory.CreateDirectory(m_DXPath_Radio4)
        End If
    End Sub

End Module
