/*
 * Fetches the body of a URL as text, first asking wininet's InternetGetConnectedState whether the
 * machine is online. retrieveURL returns the string "ERROR" both when offline and on a
 * WebException. Only a WebException stores its text for getLastError, and subclasses may overwrite
 * that text through setLastError.
 */
using System.Net;
using System.IO;
using System.Runtime.InteropServices;

namespace mlwebcrawl{
	public class InetGet
	{
		[DllImport("wininet.dll")] 
		private extern static bool InternetGetConnectedState(out int Description, int ReservedValue);
		
		protected const string ERROR_INFO = "ERROR";
		private static bool connected = false;
		
		private string lastRetrieved = "";
		private string lastURL = "";
		private string lastError = "";
		private StreamReader inStream;
		private WebRequest theHttpRequest;
		private WebResponse theHttpResponse;
		
		public bool isConnected(){
			connected = IsConnectedToInternet();
			return connected;
		}
		
		public string retrieveURL(string getURL){
			try{
				// lastURL changes only when the request is actually made, so while offline it
				// still names the previous URL. Exceptions other than WebException, such as one
				// for a malformed address, reach the caller.
				if(isConnected()){
					this.lastURL = getURL;
				    theHttpRequest = System.Net.WebRequest.Create(getURL);
    				// Disposing the reader and the response frees the connection, also when reading fails;
    				// under Mono an open response holds one of the two connections per server.
    				using(theHttpResponse = theHttpRequest.GetResponse())
    				using(inStream = new System.IO.StreamReader(theHttpResponse.GetResponseStream())){
    					lastRetrieved = inStream.ReadToEnd();
    				}
				}else{
					lastRetrieved = ERROR_INFO;
				}
    		return lastRetrieved;
			}catch(WebException webex){
				lastError = webex.ToString();
				lastRetrieved = ERROR_INFO;
				return lastRetrieved;
			}
		}
		
		public string getLastError(){
			return lastError;
		}
		
		protected void setLastError(string lError){
			lastError = lError;
		}
		
		public string getLastRetrieved(){
			return lastRetrieved;
		}
		
		public string getLastURL(){
			return lastURL;
		}
		
		private bool IsConnectedToInternet(){
			int Desc;
			return InternetGetConnectedState(out Desc, 0);
		} 
	}//of class InetGet
}//of namespace mlwebcrawl
