using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace FlexKeyMatrixEditor
{
    public partial class FrmFormatAB : Form
    {
        internal virtual UCFABMatrix2Key UcfabMatrix2Key54 { get => _UcfabMatrix2Key54; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key54 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key55 { get => _UcfabMatrix2Key55; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key55 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key56 { get => _UcfabMatrix2Key56; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key56 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key57 { get => _UcfabMatrix2Key57; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key57 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key58 { get => _UcfabMatrix2Key58; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key58 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key59 { get => _UcfabMatrix2Key59; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key59 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key60 { get => _UcfabMatrix2Key60; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key60 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key61 { get => _UcfabMatrix2Key61; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key61 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key62 { get => _UcfabMatrix2Key62; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key62 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key63 { get => _UcfabMatrix2Key63; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key63 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key64 { get => _UcfabMatrix2Key64; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key64 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key65 { get => _UcfabMatrix2Key65; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key65 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key66 { get => _UcfabMatrix2Key66; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key66 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key67 { get => _UcfabMatrix2Key67; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key67 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key68 { get => _UcfabMatrix2Key68; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key68 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key69 { get => _UcfabMatrix2Key69; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key69 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key70 { get => _UcfabMatrix2Key70; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key70 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key71 { get => _UcfabMatrix2Key71; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key71 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key72 { get => _UcfabMatrix2Key72; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key72 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key73 { get => _UcfabMatrix2Key73; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key73 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key74 { get => _UcfabMatrix2Key74; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key74 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key75 { get => _UcfabMatrix2Key75; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key75 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key76 { get => _UcfabMatrix2Key76; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key76 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key77 { get => _UcfabMatrix2Key77; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key77 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key78 { get => _UcfabMatrix2Key78; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key78 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key79 { get => _UcfabMatrix2Key79; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key79 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key80 { get => _UcfabMatrix2Key80; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key80 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key81 { get => _UcfabMatrix2Key81; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key81 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key82 { get => _UcfabMatrix2Key82; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key82 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key83 { get => _UcfabMatrix2Key83; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key83 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key84 { get => _UcfabMatrix2Key84; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key84 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key85 { get => _UcfabMatrix2Key85; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key85 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key86 { get => _UcfabMatrix2Key86; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key86 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key87 { get => _UcfabMatrix2Key87; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key87 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key88 { get => _UcfabMatrix2Key88; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key88 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key89 { get => _UcfabMatrix2Key89; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key89 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key90 { get => _UcfabMatrix2Key90; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key90 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key91 { get => _UcfabMatrix2Key91; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key91 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key92 { get => _UcfabMatrix2Key92; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key92 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key93 { get => _UcfabMatrix2Key93; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key93 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key94 { get => _UcfabMatrix2Key94; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key94 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key95 { get => _UcfabMatrix2Key95; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key95 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key96 { get => _UcfabMatrix2Key96; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key96 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key97 { get => _UcfabMatrix2Key97; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key97 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key98 { get => _UcfabMatrix2Key98; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key98 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key99 { get => _UcfabMatrix2Key99; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key99 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key100 { get => _UcfabMatrix2Key100; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key100 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key101 { get => _UcfabMatrix2Key101; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key101 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key102 { get => _UcfabMatrix2Key102; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key102 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key103 { get => _UcfabMatrix2Key103; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key103 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key104 { get => _UcfabMatrix2Key104; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key104 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key105 { get => _UcfabMatrix2Key105; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key105 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key106 { get => _UcfabMatrix2Key106; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key106 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key107 { get => _UcfabMatrix2Key107; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key107 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key108 { get => _UcfabMatrix2Key108; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key108 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key109 { get => _UcfabMatrix2Key109; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key109 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key110 { get => _UcfabMatrix2Key110; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key110 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key111 { get => _UcfabMatrix2Key111; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key111 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key112 { get => _UcfabMatrix2Key112; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key112 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key113 { get => _UcfabMatrix2Key113; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key113 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key114 { get => _UcfabMatrix2Key114; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key114 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key115 { get => _UcfabMatrix2Key115; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key115 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key116 { get => _UcfabMatrix2Key116; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key116 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key117 { get => _UcfabMatrix2Key117; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key117 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key118 { get => _UcfabMatrix2Key118; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key118 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key119 { get => _UcfabMatrix2Key119; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key119 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key120 { get => _UcfabMatrix2Key120; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key120 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key121 { get => _UcfabMatrix2Key121; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key121 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key122 { get => _UcfabMatrix2Key122; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key122 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key123 { get => _UcfabMatrix2Key123; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key123 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key124 { get => _UcfabMatrix2Key124; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key124 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key125 { get => _UcfabMatrix2Key125; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key125 = value; }
        internal virtual UCFABMatrix2Key UcfabMatrix2Key126 { get => _UcfabMatrix2Key126; [MethodImpl(MethodImplOptions.Synchronized)] set => _UcfabMatrix2Key126 = value; }
    }
}
