''' <summary>
''' The code's own name for My: V.L holds the program's windows under the names the code gives
''' them, V.bf is My.Computer and V.Z is My.Application. V.L is late bound, so a name that fits no
''' window of the program fails where it is read, with a MissingMemberException.
''' </summary>
Friend NotInheritable Class V
    Friend Shared ReadOnly L As Object = New Windows()

    ''' <summary>The program's key under HKEY_CURRENT_USER.</summary>
    Friend Shared ReadOnly UXC As String = "Software\" & Application.ProductName

    Friend Shared ReadOnly Property bf As Microsoft.VisualBasic.Devices.Computer
        Get
            Return My.Computer
        End Get
    End Property

    Friend Shared ReadOnly Property Z As My.MyApplication
        Get
            Return My.Application
        End Get
    End Property

    ''' <summary>
    ''' The windows under the names the code gives them.
    ''' </summary>
    Public NotInheritable Class Windows

        ''' <summary>The main recipe window.</summary>
        Public ReadOnly Property OQ As AM
            Get
                Return My.Forms.AM
            End Get
        End Property

        ''' <summary>The exception window.</summary>
        Public ReadOnly Property YS As T
            Get
                Return My.Forms.T
            End Get
        End Property

        ''' <summary>The licence window, which also shows the activation information.</summary>
        Public ReadOnly Property FS As FS
            Get
                Return My.Forms.FS
            End Get
        End Property

        Public ReadOnly Property InfoForm As FS
            Get
                Return My.Forms.FS
            End Get
        End Property

        ''' <summary>The large notes window, which the main window's Show Big Notes opens.</summary>
        Public ReadOnly Property PQ As PQ
            Get
                Return My.Forms.PQ
            End Get
        End Property

        ''' <summary>The file search, a licensed window (opened where the licence is valid).</summary>
        Public ReadOnly Property SS As TS
            Get
                Return My.Forms.TS
            End Get
        End Property

        ''' <summary>The program options, which AM.34's ShowOptions_Click shows.</summary>
        Public ReadOnly Property US As Options
            Get
                Return My.Forms.Options
            End Get
        End Property

        ''' <summary>The program options (it sets the main window's layout flags FIA and WMA).</summary>
        Public ReadOnly Property TQ As Options
            Get
                Return My.Forms.Options
            End Get
        End Property

        ''' <summary>The nicotine tab dosage calculator.</summary>
        Public ReadOnly Property ZQ As ZQ
            Get
                Return My.Forms.ZQ
            End Get
        End Property

        ''' <summary>The ingredient inventory, a licensed window, opened from the menu item Inventory.</summary>
        Public ReadOnly Property [IS] As InventoryForm
            Get
                Return My.Forms.InventoryForm
            End Get
        End Property

        ''' <summary>The flavour cost table, which the main window shows as a dialog.</summary>
        Public ReadOnly Property KQ As KQ
            Get
                Return My.Forms.KQ
            End Get
        End Property

        ''' <summary>The batch production sheet, whose batch size the batch cost window reads.</summary>
        Public ReadOnly Property WS As Y
            Get
                Return My.Forms.Y
            End Get
        End Property

        ''' <summary>The stock window, whose price per litre of each ingredient the batch cost window reads.</summary>
        Public ReadOnly Property QS As [IS]
            Get
                Return My.Forms.IS
            End Get
        End Property

        ''' <summary>The chart of the current record's five values.</summary>
        Public ReadOnly Property YQ As YQ
            Get
                Return My.Forms.YQ
            End Get
        End Property

        ''' <summary>The help notice, shown at the first run.</summary>
        Public ReadOnly Property NM As PM
            Get
                Return My.Forms.PM
            End Get
        End Property

    End Class
End Class
