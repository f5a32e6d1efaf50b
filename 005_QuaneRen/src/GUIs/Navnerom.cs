// The namespaces of the windows IOppgjoerImport.cs imports; none of their windows is in this part.
namespace QuaneRen.GUIs.ValgLogin { }
namespace QuaneRen.GUIs.StartUtforBruker { }
// GUIs/BrennCD stays out of the build until the CD burning comes in.
namespace QuaneRen.GUIs.BrennCD { }
