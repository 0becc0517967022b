using System;
using System.Collections.Generic;
using System.Configuration;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.ServiceModel.Channels;

namespace GalmelioServices.MilaLiaWS.TransferenciaNaNuvem
{
    /// <summary>The list of strings the transfer web service answers with.</summary>
    [CollectionDataContract(Name = "ArrayOfString", Namespace = "http://tempuri.org/", ItemName = "string")]
    public class ArrayOfString : List<string>
    {
    }

    /// <summary>The transfer web service (ASMX, SOAP 1.1): student files waiting to be taken by a school.</summary>
    [ServiceContract(Namespace = "http://tempuri.org/", ConfigurationName = "TransferenciaNaNuvem.GalmelioWebServiceSoap")]
    public interface GalmelioWebServiceSoap
    {
        [OperationContract(Action = "http://tempuri.org/GetListOfStudentFileNamesToCallingSchool", ReplyAction = "*")]
        ArrayOfString GetListOfStudentFileNamesToCallingSchool(string codigoEscola);
    }

    /// <summary>
    /// Client of the transfer web service. The address is the endpoint's (the caller may set it);
    /// appSettings "TransferenciaNaNuvem.Via", when present, names the machine the messages are
    /// actually sent to.
    /// </summary>
    public class GalmelioWebServiceSoapClient : ClientBase<GalmelioWebServiceSoap>, GalmelioWebServiceSoap
    {
        public GalmelioWebServiceSoapClient()
            : this(new BasicHttpBinding(BasicHttpSecurityMode.Transport), new EndpointAddress("https://services.example/TransferirAlunos/webservice.asmx"))
        {
        }

        public GalmelioWebServiceSoapClient(Binding binding, EndpointAddress remoteAddress)
            : base(binding, remoteAddress)
        {
            via = ConfigurationManager.AppSettings["TransferenciaNaNuvem.Via"];
            if (string.IsNullOrEmpty(via)) return;
            Endpoint.Binding = new BasicHttpBinding(new Uri(via).Scheme == "https" ? BasicHttpSecurityMode.Transport : BasicHttpSecurityMode.None);
        }

        private readonly string via;

        public ArrayOfString GetListOfStudentFileNamesToCallingSchool(string codigoEscola)
        {
            // Mono has no ClientViaBehavior, and SOAP 1.1 carries no To header: the machine of the
            // setting takes the address's place before the channel opens.
            if (!string.IsNullOrEmpty(via) && State == CommunicationState.Created) Endpoint.Address = new EndpointAddress(via);
            return Channel.GetListOfStudentFileNamesToCallingSchool(codigoEscola);
        }
    }
}
