// Stand-in for Stimulsoft Reports: namespaces that this project's files import but take nothing
// from. A namespace exists in an assembly only through a type, so each holds one empty one.
namespace Stimulsoft.Report.Export { internal static class Namespace { } }
namespace Stimulsoft.Report.Components { internal static class Namespace { } }
namespace Stimulsoft.Base.Drawing { internal static class Namespace { } }
