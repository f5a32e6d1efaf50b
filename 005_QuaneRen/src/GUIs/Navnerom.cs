// The namespaces of the windows IOppgjoerImport.cs imports; none of their windows is in this part.
namespace QuaneRen.GUIs.ValgLogin { }
namespace QuaneRen.GUIs.StartUtforBruker { }
