using MilaLia.Core.Shared;
using Newtonsoft.Json;

namespace galnevex.Services.Models
{
}
