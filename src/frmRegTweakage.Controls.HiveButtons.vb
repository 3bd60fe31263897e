' Declares a check box and a set of picture boxes as public WithEvents fields of a Form. Any
' method in this class marked Handles on one of these fields is attached to whatever control the
' field holds, and moves to the new control when the field is reassigned. Because the fields are
' Public, code outside the form can read or replace them, which also moves those event bindings.
Partial Friend Class frmRegTweakage
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' This is the only CheckBox here. Handles clauses on it can bind CheckBox events such as
	''' CheckedChanged, which none of the PictureBox fields raise.
	''' </summary>
	Public WithEvents chkRemoveNortonAntivirusFromIEToolbarList As System.Windows.Forms.CheckBox
	''' <summary>
	''' A PictureBox keeps no checked state of its own. Any action tied to this field or the ones
	''' below runs only through event handlers bound to them.
	''' </summary>
	Public WithEvents imgInternetExplorer2UnCheckAll As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorer2CheckAll As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorerPage1 As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorerPage2 As System.Windows.Forms.PictureBox
	Public WithEvents imgServicesCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgServicesCheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents imgServices2CheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgMYCompCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgMYCompCheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents imgMultimediaCheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents imgMultimediaCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgMultimediaCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgLogonCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgAppsCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgAppsCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgExplorer2CheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgExplorer2CheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgMenusCheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents imgExplorerCheckHKCR As System.Windows.Forms.PictureBox
	Public WithEvents imgExplorerCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgExplorerCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgNetworkingCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgNetworkingCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgStartUpShutdownCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgStartUpShutdownCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorer2CheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorer2CheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorerCheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgInternetExplorerCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgServicePack2CheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgServicePack2CheckHKLM As System.Windows.Forms.PictureBox
	Public WithEvents imgSecurityCheckHKCU As System.Windows.Forms.PictureBox
	Public WithEvents imgSecurityCheckHKLM As System.Windows.Forms.PictureBox
	''' <summary>
	''' Like every field above, this stays Nothing until a control is assigned to it, so none of its
	''' handlers can run before that.
	''' </summary>
	Public WithEvents imgLogonCheckHKU As System.Windows.Forms.PictureBox
End Class
