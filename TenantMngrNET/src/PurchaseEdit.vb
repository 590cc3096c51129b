''' <summary>
''' Keeps one shared default form that DefInstance creates on demand or replaces when it has been
''' disposed, and makes every new instance a child of Startup.DefInst.
''' </summary>
Friend Class PurchaseEdit

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' This flag is only true while the DefInstance getter is constructing, so that
            ' instance becomes the default without the entry-point check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'スタートアップ フォームの場合は、最初に作成されたインスタンスを既定インスタンスにします
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Startup.DefInst must be an MDI container, or setting MdiParent throws.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As PurchaseEdit
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PurchaseEdit
        Get
            ' A closed, and therefore disposed, form is replaced with a new one.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PurchaseEdit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PurchaseEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
End Class
