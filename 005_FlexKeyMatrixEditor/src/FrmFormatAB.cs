/*
 * Holds seventy-three UCFABMatrix1Key controls for the FrmFormatAB form and exposes them as
 * numbered properties, UcfabMatrix1Key1 through UcfabMatrix1Key73, each reading and writing the
 * field with the same number. Reads return the stored reference directly and take no lock. Writes
 * go through a set accessor marked MethodImplOptions.Synchronized, which holds the form instance's
 * monitor while the field is replaced. The accessors only store or return a reference: they add
 * nothing to the form's Controls collection and wire no events, so placing and using these
 * controls happens outside them.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace FlexKeyMatrixEditor
{
    public partial class FrmFormatAB : Form
    {
        /// <summary>
        /// Returns or replaces the first key control. internal makes it reachable from any type in
        /// the same assembly, and virtual lets a derived form override either accessor. The getter
        /// creates nothing, so it returns whatever the field holds at that moment, null included.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key1
        {
            // The getter carries no attribute and takes no lock. Reads and writes of an object
            // reference are atomic in .NET, so a read racing a set on another thread sees either
            // the previous control or the new one, never a partial value.
            get
            {
                return _UcfabMatrix1Key1;
            }
            // MethodImplOptions.Synchronized on an instance member makes the runtime hold the
            // monitor of this form object for the whole set accessor, the same monitor that
            // lock(this) takes. Any code elsewhere that locks on this form therefore waits for
            // these setters, and they wait for it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Only the reference is stored. There is no null check, and the previous control
                // is neither disposed nor removed from the form's Controls collection. No handlers
                // move from the old control to the new one, so this assignment changes what later
                // reads return and does not by itself change what the form shows.
                _UcfabMatrix1Key1 = value;
            }
        }
        /// <summary>
        /// Each property's numeric suffix must match the suffix of the field it uses. If the second
        /// property returned _UcfabMatrix1Key3, two names would alias one control, and the control
        /// in _UcfabMatrix1Key2 could no longer be reached through these accessors.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key2
        {
            get
            {
                // A caller that keeps the reference returned here keeps the control that was
                // stored at the time of the read. A later set on this property does not update
                // that caller's copy.
                return _UcfabMatrix1Key2;
            }
            // The monitor belongs to each form object. Setters on two separate FrmFormatAB
            // instances never block each other, while all setters on one instance run one at a
            // time.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Because the setter is virtual, a derived form that overrides it without calling
                // the base setter leaves _UcfabMatrix1Key2 unchanged. The base getter then keeps
                // returning the earlier control.
                _UcfabMatrix1Key2 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key3
        {
            get
            {
                return _UcfabMatrix1Key3;
            }
            // The monitor is reentrant. A thread that already holds this form's lock, for example
            // inside another synchronized instance method of the form, can run this setter without
            // blocking on itself.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key3 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key4
        {
            get
            {
                return _UcfabMatrix1Key4;
            }
            // The lock covers only the field assignment and does not make the UCFABMatrix1Key
            // control thread-safe. Working with the returned control still falls under the Windows
            // Forms rule that a control is accessed on the thread that created its handle.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key4 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key5
        {
            get
            {
                return _UcfabMatrix1Key5;
            }
            // Two threads setting different properties, such as UcfabMatrix1Key5 and
            // UcfabMatrix1Key60, still wait on each other. Every setter here locks the same form
            // instance rather than a per-field object.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key5 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key6
        {
            get
            {
                return _UcfabMatrix1Key6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning the control already held is harmless. The field is rewritten with the
                // same reference and nothing else happens, since the setter raises no change
                // notification.
                _UcfabMatrix1Key6 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key7
        {
            get
            {
                return _UcfabMatrix1Key7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key7 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key8
        {
            get
            {
                return _UcfabMatrix1Key8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key8 = value;
            }
        }
        /// <summary>
        /// The property type is UCFABMatrix1Key, so only that type or a type derived from it can be
        /// assigned. Any other control type fails to compile rather than failing when the program
        /// runs.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key9
        {
            get
            {
                return _UcfabMatrix1Key9;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key9 = value;
            }
        }
        /// <summary>
        /// From here the suffix has two digits and carries no zero padding. In an ordinal string
        /// ordering of member names, UcfabMatrix1Key10 therefore sorts before UcfabMatrix1Key2, and
        /// numeric order must come from the number itself, not from the text of the name.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key10
        {
            get
            {
                return _UcfabMatrix1Key10;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key10 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key11
        {
            get
            {
                return _UcfabMatrix1Key11;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key11 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key12
        {
            get
            {
                return _UcfabMatrix1Key12;
            }
            // The attribute sits on the set accessor alone; the get accessor above has none.
            // Marking the whole property is not what happens here, so reads never pay for the
            // monitor.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key12 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key13
        {
            get
            {
                return _UcfabMatrix1Key13;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key13 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key14
        {
            get
            {
                return _UcfabMatrix1Key14;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key14 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key15
        {
            get
            {
                // Because the getter never waits on the monitor, a read on the UI thread never
                // stalls behind another thread holding the form's lock. It may, however, see the
                // old reference until that setter finishes.
                return _UcfabMatrix1Key15;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key15 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key16
        {
            get
            {
                return _UcfabMatrix1Key16;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key16 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key17
        {
            get
            {
                return _UcfabMatrix1Key17;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key17 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key18
        {
            get
            {
                return _UcfabMatrix1Key18;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The property name differs from the type name UCFABMatrix1Key in letter case. C#
                // is case-sensitive, so the two never collide, and the property keeps the casing
                // it has.
                _UcfabMatrix1Key18 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key19
        {
            get
            {
                return _UcfabMatrix1Key19;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key19 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key20
        {
            get
            {
                return _UcfabMatrix1Key20;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key20 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key21
        {
            get
            {
                return _UcfabMatrix1Key21;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key21 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key22
        {
            get
            {
                return _UcfabMatrix1Key22;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key22 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key23
        {
            get
            {
                return _UcfabMatrix1Key23;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key23 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key24
        {
            get
            {
                return _UcfabMatrix1Key24;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key24 = value;
            }
        }
        /// <summary>
        /// All seventy-three blocks repeat one shape. A change to the locking, the modifiers or the
        /// stored field must be made identically in every block; otherwise some keys would
        /// serialize their writes and others would not.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key25
        {
            get
            {
                return _UcfabMatrix1Key25;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key25 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key26
        {
            get
            {
                return _UcfabMatrix1Key26;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key26 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key27
        {
            get
            {
                return _UcfabMatrix1Key27;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key27 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key28
        {
            get
            {
                return _UcfabMatrix1Key28;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key28 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key29
        {
            get
            {
                return _UcfabMatrix1Key29;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key29 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key30
        {
            get
            {
                return _UcfabMatrix1Key30;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key30 = value;
            }
        }
        /// <summary>
        /// Since the getter is virtual, a caller reading this property through a FrmFormatAB
        /// reference gets the overriding result when the object is a derived form. This holds even
        /// for callers elsewhere in the assembly.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key31
        {
            get
            {
                return _UcfabMatrix1Key31;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key31 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key32
        {
            get
            {
                return _UcfabMatrix1Key32;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key32 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key33
        {
            get
            {
                return _UcfabMatrix1Key33;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key33 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key34
        {
            get
            {
                return _UcfabMatrix1Key34;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key34 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key35
        {
            get
            {
                return _UcfabMatrix1Key35;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key35 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key36
        {
            get
            {
                return _UcfabMatrix1Key36;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key36 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key37
        {
            get
            {
                return _UcfabMatrix1Key37;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key37 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key38
        {
            get
            {
                return _UcfabMatrix1Key38;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key38 = value;
            }
        }
        /// <summary>
        /// The suffix follows the block order without gaps. The thirty-ninth property reads and
        /// writes _UcfabMatrix1Key39, in the same way that UcfabMatrix1Key11 maps to
        /// _UcfabMatrix1Key11.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key39
        {
            get
            {
                return _UcfabMatrix1Key39;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key39 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key40
        {
            get
            {
                return _UcfabMatrix1Key40;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key40 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key41
        {
            get
            {
                return _UcfabMatrix1Key41;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key41 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key42
        {
            get
            {
                return _UcfabMatrix1Key42;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key42 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key43
        {
            get
            {
                return _UcfabMatrix1Key43;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key43 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key44
        {
            get
            {
                return _UcfabMatrix1Key44;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key44 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key45
        {
            get
            {
                return _UcfabMatrix1Key45;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key45 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key46
        {
            get
            {
                return _UcfabMatrix1Key46;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key46 = value;
            }
        }
        /// <summary>
        /// Holding the lock across only one reference store keeps each setter short. Even when many
        /// threads assign keys in a row, each waits only for a single assignment at a time, not for
        /// any work on the control.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key47
        {
            get
            {
                return _UcfabMatrix1Key47;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key47 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key48
        {
            get
            {
                return _UcfabMatrix1Key48;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key48 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key49
        {
            get
            {
                return _UcfabMatrix1Key49;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key49 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key50
        {
            get
            {
                return _UcfabMatrix1Key50;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key50 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key51
        {
            get
            {
                return _UcfabMatrix1Key51;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key51 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key52
        {
            get
            {
                return _UcfabMatrix1Key52;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key52 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key53
        {
            get
            {
                return _UcfabMatrix1Key53;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key53 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key54
        {
            get
            {
                return _UcfabMatrix1Key54;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key54 = value;
            }
        }
        /// <summary>
        /// Storing null here is accepted. Later reads of UcfabMatrix1Key55 then return null, and a
        /// caller that dereferences the result without checking would throw NullReferenceException.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key55
        {
            get
            {
                return _UcfabMatrix1Key55;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key55 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key56
        {
            get
            {
                return _UcfabMatrix1Key56;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key56 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key57
        {
            get
            {
                return _UcfabMatrix1Key57;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key57 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key58
        {
            get
            {
                return _UcfabMatrix1Key58;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key58 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key59
        {
            get
            {
                return _UcfabMatrix1Key59;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key59 = value;
            }
        }
        /// <summary>
        /// The setter does not compare the new value with the old one. Assigning a different
        /// control while the old one is still on the form leaves both in place: the old one stays
        /// visible, and this property now points at the new one.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key60
        {
            get
            {
                return _UcfabMatrix1Key60;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key60 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key61
        {
            get
            {
                return _UcfabMatrix1Key61;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key61 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key62
        {
            get
            {
                return _UcfabMatrix1Key62;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key62 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key63
        {
            get
            {
                return _UcfabMatrix1Key63;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key63 = value;
            }
        }
        /// <summary>
        /// Overriding only this getter in a derived form would make reads disagree with what the
        /// base setter stored. A later set would update _UcfabMatrix1Key64 while the override kept
        /// returning something else.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key64
        {
            get
            {
                return _UcfabMatrix1Key64;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key64 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key65
        {
            get
            {
                return _UcfabMatrix1Key65;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key65 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key66
        {
            get
            {
                return _UcfabMatrix1Key66;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key66 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key67
        {
            get
            {
                return _UcfabMatrix1Key67;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key67 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key68
        {
            get
            {
                return _UcfabMatrix1Key68;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key68 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key69
        {
            get
            {
                return _UcfabMatrix1Key69;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key69 = value;
            }
        }
        /// <summary>
        /// The seventieth slot follows the same mapping. A mistyped suffix in a copied block, such
        /// as _UcfabMatrix1Key07, would not compile unless such a field existed, and if it did, it
        /// would silently alias another key.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key70
        {
            get
            {
                return _UcfabMatrix1Key70;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key70 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key71
        {
            get
            {
                return _UcfabMatrix1Key71;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key71 = value;
            }
        }
        internal virtual UCFABMatrix1Key UcfabMatrix1Key72
        {
            get
            {
                return _UcfabMatrix1Key72;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key72 = value;
            }
        }
        /// <summary>
        /// UcfabMatrix1Key73 is the highest-numbered key, so the sequence holds 73 properties. Code
        /// that walks the keys by number from 1 finds no property beyond this one.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key73
        {
            get
            {
                return _UcfabMatrix1Key73;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // This is the last synchronized store, and it behaves like the other seventy-two.
                // It replaces the reference under the form's monitor and does nothing else to the
                // control.
                _UcfabMatrix1Key73 = value;
            }
        }
    }
}
