' Stand-in for DevComponents DotNetBar (not the real library): the AdvTree control, a TreeView inside
' a Control, with data binding that groups rows by GroupingMembers.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace AdvTree

    ''' <summary>A tree node; mirrors itself in a TreeNode of the inner TreeView.</summary>
    Public Class Node
        Friend ReadOnly oNodo As New TreeNode
        Private ReadOnly oNodes As New NodeCollection
        Private oExpanded As Boolean

        Public Sub New()
            oNodes.oDestino = oNodo.Nodes
            oNodo.Tag = Me
        End Sub

        ''' <summary>The ValueMember value of the row a bound leaf shows.</summary>
        Public Property DataKey As Object

        Public ReadOnly Property Nodes As NodeCollection
            Get
                Return oNodes
            End Get
        End Property

        Public Property Text As String
            Get
                Return oNodo.Text
            End Get
            Set(ByVal value As String)
                oNodo.Text = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return oNodo.Name
            End Get
            Set(ByVal value As String)
                oNodo.Name = value
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return If(oNodo.TreeView Is Nothing, oExpanded, oNodo.IsExpanded)
            End Get
            Set(ByVal value As Boolean)
                oExpanded = value
                If value Then oNodo.Expand() Else oNodo.Collapse()
            End Set
        End Property
    End Class

    ''' <summary>Node list that keeps the TreeNodes of its owner in step.</summary>
    Public Class NodeCollection
        Inherits Collection(Of Node)

        Friend oDestino As TreeNodeCollection

        Public Sub AddRange(ByVal nodes As Node())
            For Each n As Node In nodes
                Add(n)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Node)
            MyBase.InsertItem(index, item)
            If oDestino IsNot Nothing Then
                oDestino.Insert(index, item.oNodo)
                If item.Expanded Then item.oNodo.Expand()
            End If
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If oDestino IsNot Nothing Then oDestino.RemoveAt(index)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Node)
            MyBase.SetItem(index, item)
            If oDestino IsNot Nothing Then
                oDestino.RemoveAt(index)
                oDestino.Insert(index, item.oNodo)
            End If
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If oDestino IsNot Nothing Then oDestino.Clear()
        End Sub
    End Class

    ''' <summary>
    ''' Only LineColor exists and nothing reads it, so connector lines are whatever the TreeView
    ''' draws by default; DotNetBar's AdvTree draws its connectors in this color.
    ''' </summary>
    Public Class NodeConnector
        Public Property LineColor As Color
    End Class

    ''' <summary>
    ''' Only FullRowSelect is defined here, where DotNetBar's enum has further selection styles.
    ''' </summary>
    Public Enum eSelectionStyle
        FullRowSelect
    End Enum

    ''' <summary>
    ''' A tree. Bound to a DataSource it shows one parent node per value of each of the comma-separated
    ''' GroupingMembers (nested in that order) and under them one leaf per row, whose text joins the
    ''' DisplayMembers columns.
    ''' </summary>
    Public Class AdvTree
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly oArbol As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False, .FullRowSelect = True}
        Private ReadOnly oNodes As New NodeCollection
        Private oDataSource As Object
        Private oDisplayMembers As String
        Private oGroupingMembers As String
        Private oValueMember As String

        Public Sub New()
            MyBase.New()
            oNodes.oDestino = oArbol.Nodes
            Controls.Add(oArbol)
        End Sub

        ''' <summary>
        ''' These style properties are only stored, and nothing in this stub draws with them,
        ''' whereas DotNetBar's AdvTree paints its background, columns and nodes from them.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public Property ColumnsBackgroundStyle As DotNetBar.ElementStyle
        ''' <summary>
        ''' ColumnsVisible has no effect in this stub, whose inner TreeView has no columns, while
        ''' DotNetBar's AdvTree shows a column header when it is set.
        ''' </summary>
        Public Property ColumnsVisible As Boolean
        Public Property NodeStyle As DotNetBar.ElementStyle
        Public Property NodesConnector As NodeConnector
        ''' <summary>
        ''' Ignored here, since the inner TreeView is always created with FullRowSelect; DotNetBar's
        ''' AdvTree uses this value to choose how the selected node is drawn.
        ''' </summary>
        Public Property SelectionBoxStyle As eSelectionStyle
        Public ReadOnly Property Styles As New DotNetBar.ElementStyleCollection

        Public ReadOnly Property Nodes As NodeCollection
            Get
                Return oNodes
            End Get
        End Property

        Public Property SelectedNode As Node
            Get
                Return If(oArbol.SelectedNode Is Nothing, Nothing, TryCast(oArbol.SelectedNode.Tag, Node))
            End Get
            Set(ByVal value As Node)
                oArbol.SelectedNode = If(value Is Nothing, Nothing, value.oNodo)
            End Set
        End Property

        Public Property PathSeparator As String
            Get
                Return oArbol.PathSeparator
            End Get
            Set(ByVal value As String)
                oArbol.PathSeparator = value
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return oDataSource
            End Get
            Set(ByVal value As Object)
                oDataSource = value
                pdmEnlazar()
            End Set
        End Property

        Public Property DisplayMembers As String
            Get
                Return oDisplayMembers
            End Get
            Set(ByVal value As String)
                oDisplayMembers = value
                pdmEnlazar()
            End Set
        End Property

        Public Property GroupingMembers As String
            Get
                Return oGroupingMembers
            End Get
            Set(ByVal value As String)
                oGroupingMembers = value
                pdmEnlazar()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return oValueMember
            End Get
            Set(ByVal value As String)
                oValueMember = value
                pdmEnlazar()
            End Set
        End Property

        Public Sub CollapseAll()
            oArbol.CollapseAll()
        End Sub

        Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
            MyBase.OnBackColorChanged(e)
            oArbol.BackColor = BackColor
        End Sub

        Private Shared Function fcnCampos(ByVal sLista As String) As String()
            If String.IsNullOrEmpty(sLista) Then Return New String() {}
            Dim oCampos As New List(Of String)
            For Each s As String In sLista.Split(","c)
                If s.Trim() <> "" Then oCampos.Add(s.Trim())
            Next
            Return oCampos.ToArray()
        End Function

        ''' <summary>Rebuilds the nodes from the rows of DataSource.</summary>
        Private Sub pdmEnlazar()
            If oDataSource Is Nothing Then Return
            Dim oLista As IList = TryCast(ListBindingHelper.GetList(oDataSource), IList)
            If oLista Is Nothing Then Return
            Dim oPropiedades As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(oDataSource)
            Dim sGrupos As String() = fcnCampos(oGroupingMembers)
            Dim sMostrar As String() = fcnCampos(oDisplayMembers)
            Dim oValor As PropertyDescriptor = If(String.IsNullOrEmpty(oValueMember), Nothing, oPropiedades.Find(oValueMember, True))
            Dim oGruposVistos As New Dictionary(Of String, Node)
            oArbol.BeginUpdate()
            Try
                oNodes.Clear()
                For Each oFila As Object In oLista
                    Dim oDestino As NodeCollection = oNodes
                    Dim sRuta As String = ""
                    For Each sGrupo As String In sGrupos
                        Dim sTexto As String = fcnValor(oPropiedades, sGrupo, oFila)
                        sRuta &= ChrW(1) & sTexto
                        Dim oGrupo As Node = Nothing
                        If Not oGruposVistos.TryGetValue(sRuta, oGrupo) Then
                            oGrupo = New Node With {.Text = sTexto, .Name = sTexto}
                            oDestino.Add(oGrupo)
                            oGruposVistos.Add(sRuta, oGrupo)
                        End If
                        oDestino = oGrupo.Nodes
                    Next
                    Dim oTextos As New List(Of String)
                    For Each sCampo As String In sMostrar
                        oTextos.Add(fcnValor(oPropiedades, sCampo, oFila))
                    Next
                    Dim oHoja As New Node With {.Text = String.Join("  ", oTextos)}
                    If oValor IsNot Nothing Then
                        oHoja.Name = Convert.ToString(oValor.GetValue(oFila))
                        oHoja.DataKey = oValor.GetValue(oFila)
                    End If
                    oDestino.Add(oHoja)
                Next
            Finally
                oArbol.EndUpdate()
            End Try
        End Sub

        Private Shared Function fcnValor(ByVal oPropiedades As PropertyDescriptorCollection, ByVal sCampo As String, ByVal oFila As Object) As String
            Dim p As PropertyDescriptor = oPropiedades.Find(sCampo, True)
            If p Is Nothing Then Return ""
            Return Convert.ToString(p.GetValue(oFila))
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
