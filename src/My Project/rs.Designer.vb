Option Strict On
Option Explicit On

Namespace My.rs

    ''' <summary>The program's texts (Txt.resx): the captions of the main menu.</summary>
    Friend Module Txt
        Private ReadOnly Manager As New Global.System.Resources.ResourceManager("Calvenex.My.rs.Txt", GetType(Txt).Assembly)

        Friend ReadOnly Property rsC_MainMenu_File() As String
            Get
                Return Manager.GetString("rsC_MainMenu_File")
            End Get
        End Property

        Friend ReadOnly Property rsC_MainMenu_FIle_Exit() As String
            Get
                Return Manager.GetString("rsC_MainMenu_FIle_Exit")
            End Get
        End Property

        Friend ReadOnly Property rsC_MainMenu_Window() As String
            Get
                Return Manager.GetString("rsC_MainMenu_Window")
            End Get
        End Property

        Friend ReadOnly Property rsC_MainMenu_Window_C() As String
            Get
                Return Manager.GetString("rsC_MainMenu_Window_C")
            End Get
        End Property

        Friend ReadOnly Property rsC_MainMenu_Window_H() As String
            Get
                Return Manager.GetString("rsC_MainMenu_Window_H")
            End Get
        End Property

        Friend ReadOnly Property rsC_MainMenu_Window_V() As String
            Get
                Return Manager.GetString("rsC_MainMenu_Window_V")
            End Get
        End Property
    End Module

    ''' <summary>The program's choice lists (Sel.resx), ";" separated.</summary>
    Friend Module Sel
        Private ReadOnly Manager As New Global.System.Resources.ResourceManager("Calvenex.My.rs.Sel", GetType(Sel).Assembly)

        Friend ReadOnly Property rsS_JBGU() As String
            Get
                Return Manager.GetString("rsS_JBGU")
            End Get
        End Property

        Friend ReadOnly Property rsS_SJGU() As String
            Get
                Return Manager.GetString("rsS_SJGU")
            End Get
        End Property
    End Module
End Namespace
