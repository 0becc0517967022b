using System;
using System.Collections.Generic;
using System.Runtime.Serialization;
using System.ServiceModel;
using System.ServiceModel.Channels;

namespace GalmelioServices.Sige3ws36
{
    /// <summary>A stock output of a product in SIGE3.</summary>
    [DataContract(Namespace = "http://tempuri.org/")]
    public class SaidaProduto
    {
        [DataMember]
        public DateTime Data { get; set; }

        [DataMember]
        public string Documento { get; set; }

        [DataMember]
        public decimal Quantidade { get; set; }
    }

    [CollectionDataContract(Name = "ArrayOfSaidaProduto", Namespace = "http://tempuri.org/", ItemName = "SaidaProduto")]
    public class ArrayOfSaidaProduto : List<SaidaProduto>
    {
    }

    /// <summary>The SIGE3 web service (ASMX, SOAP 1.1): the school's product stock.</summary>
    [ServiceContract(Namespace = "http://tempuri.org/", ConfigurationName = "Sige3ws36.SIGE3WebServiceSoap")]
    public interface SIGE3WebServiceSoap
    {
        /// <summary>The service's version; answers when the connection works.</summary>
        [OperationContract(Action = "http://tempuri.org/VerificaLigacao", ReplyAction = "*")]
        string VerificaLigacao();

        /// <summary>The stock outputs of a SIGE3 product between two dates.</summary>
        [OperationContract(Action = "http://tempuri.org/GetSaidasProduto", ReplyAction = "*")]
        ArrayOfSaidaProduto GetSaidasProduto(int idProduto, DateTime dataInicio, DateTime dataFim);
    }

    public class SIGE3WebServiceSoapClient : ClientBase<SIGE3WebServiceSoap>, SIGE3WebServiceSoap
    {
        public SIGE3WebServiceSoapClient(Binding binding, EndpointAddress remoteAddress)
            : base(binding, remoteAddress)
        {
        }

        public string VerificaLigacao()
        {
            return Channel.VerificaLigacao();
        }

        public ArrayOfSaidaProduto GetSaidasProduto(int idProduto, DateTime dataInicio, DateTime dataFim)
        {
            return Channel.GetSaidasProduto(idProduto, dataInicio, dataFim);
        }
    }
}

namespace GalmelioServices.SIGE3WebServiceConn
{
    public class Sige3Connection
    {
        /// <summary>A client of the SIGE3 web service at the address (the school's D_Configuracao.Sige3WebServiceURL).</summary>
        public Sige3ws36.SIGE3WebServiceSoapClient OpenConnection(string url)
        {
            var uri = new Uri(url);
            var binding = new BasicHttpBinding(uri.Scheme == "https" ? BasicHttpSecurityMode.Transport : BasicHttpSecurityMode.None) { MaxReceivedMessageSize = int.MaxValue };
            return new Sige3ws36.SIGE3WebServiceSoapClient(binding, new EndpointAddress(uri));
        }
    }
}
