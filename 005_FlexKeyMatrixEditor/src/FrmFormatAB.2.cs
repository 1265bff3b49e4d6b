/*
 * Holds references to the controls of a form that edits matrix element values: seventy-one key
 * controls of type UCFABMatrix1Key, numbered 74 through 144, and three labels, numbered 144
 * through 146. Each reference is an internal virtual auto-property with the same accessor pattern.
 * The getter reads the backing field directly. The setter is marked
 * MethodImplOptions.Synchronized, so every assignment takes the lock on the form instance before
 * storing the reference. These declarations contain no logic beyond storing and returning
 * references, and they never create, position or show a control. The numbers in the names are the
 * only ordering, since the properties are not grouped into an array or collection.
 */
using Microsoft.VisualBasic;
using System.Windows.Forms;

namespace FlexKeyMatrixEditor
{
	public partial class FrmFormatAB : Form
	{
		// Форма для изменения значений элементов матриц под именем Формат А или Формат В.
		internal virtual UCFABMatrix1Key UcfabMatrix1Key74 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// The getter has no attribute, so reads never take the lock and can run while another
		/// thread is inside a setter. Writing a single object reference is atomic in .NET, so a
		/// reader gets either the old control or the new one, never a mix. The lock only orders
		/// setters against each other and against other code locking the form.
		/// </summary>
		internal virtual UCFABMatrix1Key UcfabMatrix1Key75 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// Because the property is virtual, a derived form can override either accessor. The
		/// Synchronized flag belongs to this setter's own method definition, so an overriding
		/// setter does not lock unless it is marked the same way itself.
		/// </summary>
		internal virtual UCFABMatrix1Key UcfabMatrix1Key76 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key77 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key78 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key79 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key80 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key81 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key82 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key83 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key84 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key85 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key86 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key87 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key88 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key89 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key90 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key91 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key92 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key93 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// The backing field of a reference-typed auto-property starts as null. Until something
		/// assigns a control here, the getter returns null, and any member access through it, such
		/// as reading a value from the key control, throws NullReferenceException. The setter
		/// performs no null check either, so assigning null later puts the property back into that
		/// same state.
		/// </summary>
		internal virtual UCFABMatrix1Key UcfabMatrix1Key108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key113 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key114 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key115 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key116 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key117 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key118 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key119 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key120 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key121 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key122 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key123 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// Internal access lets any type in the same assembly replace the referenced control.
		/// Assigning a new control here only changes which object the property returns. It does not
		/// add the new control to the form's Controls collection, remove the old one, or move any
		/// event handlers, so both objects can exist while only the new one is reachable through
		/// this name.
		/// </summary>
		internal virtual UCFABMatrix1Key UcfabMatrix1Key124 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key125 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key126 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key127 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key128 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key129 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key130 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key131 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key132 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key133 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key134 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key135 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key136 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key137 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key138 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key139 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key140 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key141 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key142 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual UCFABMatrix1Key UcfabMatrix1Key143 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// This is the last key property. The range 74 through 144 is inclusive, so 144 − 74 + 1 =
		/// 71 key properties are declared, each with the same locking setter and unlocked getter.
		/// </summary>
		internal virtual UCFABMatrix1Key UcfabMatrix1Key144 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// The labels are System.Windows.Forms.Label, resolved through the using directive, and
		/// they follow the same accessor pattern as the keys. Label144 shares the number 144 with
		/// UcfabMatrix1Key144, but the two are separate properties of different types, and nothing
		/// in these declarations links them.
		/// </summary>
		internal virtual Label Label144 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		internal virtual Label Label145 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
		/// <summary>
		/// This is the last label. The labels span 144 through 146 inclusive, which gives three of
		/// them, and like the keys each one reads as null until it is assigned.
		/// </summary>
		internal virtual Label Label146 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set; }
	}
}
