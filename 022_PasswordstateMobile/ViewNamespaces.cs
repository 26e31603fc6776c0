// The generated views import these namespaces (Web API, OData, MVC 5, the web helpers) and use no type
// from them; Mono's MVC 3 and WebPages 2 have none of them, so they are declared here, empty.
namespace System.Web.Helpers { }
namespace System.Web.Http { }
namespace System.Web.Http.ModelBinding { }
namespace System.Web.Http.OData { }
namespace System.Web.Http.OData.Builder { }
namespace System.Web.Http.OData.Extensions { }
namespace System.Web.Http.OData.Query { }
namespace System.Web.Http.Routing { }
namespace System.Web.Mvc.Routing { }
namespace System.Web.Optimization { }
namespace WebMatrix.Data { }
namespace WebMatrix.WebData { }
