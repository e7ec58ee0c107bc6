Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("ダブルエンドレス方式キャリア索道設計計算")>
<Assembly: AssemblyProduct("ダブルエンドレス方式キャリア索道設計計算")>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: ComVisible(False)>

'使用許可の確認 (MyApplication_Startup) が読む
<Assembly: Guid("b09ad099-246f-4685-b6af-139b2b35a13d")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
